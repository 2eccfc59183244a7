<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCReceiptOperation
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCReceiptOperation))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.BTXNewReceiptNumber = New DevComponents.DotNetBar.ButtonX()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TXBIDWare = New System.Windows.Forms.TextBox()
        Me.TXBIDSeller = New System.Windows.Forms.TextBox()
        Me.TXBIDBuyer = New System.Windows.Forms.TextBox()
        Me.TXBIDDriver = New System.Windows.Forms.TextBox()
        Me.TXBIDTruckType = New System.Windows.Forms.TextBox()
        Me.TXBIDOrigin = New System.Windows.Forms.TextBox()
        Me.TXBIDDestination = New System.Windows.Forms.TextBox()
        Me.CBXWare = New System.Windows.Forms.ComboBox()
        Me.BSWare = New System.Windows.Forms.BindingSource(Me.components)
        Me.CBXSeller = New System.Windows.Forms.ComboBox()
        Me.BSSeller = New System.Windows.Forms.BindingSource(Me.components)
        Me.CBXBuyer = New System.Windows.Forms.ComboBox()
        Me.BSBuyer = New System.Windows.Forms.BindingSource(Me.components)
        Me.CBXDriver = New System.Windows.Forms.ComboBox()
        Me.BSDriver = New System.Windows.Forms.BindingSource(Me.components)
        Me.CBXTruckType = New System.Windows.Forms.ComboBox()
        Me.BSTruckType = New System.Windows.Forms.BindingSource(Me.components)
        Me.CBXOrigin = New System.Windows.Forms.ComboBox()
        Me.BSOrigin = New System.Windows.Forms.BindingSource(Me.components)
        Me.CBXDestination = New System.Windows.Forms.ComboBox()
        Me.BSDestination = New System.Windows.Forms.BindingSource(Me.components)
        Me.BTXAddWare = New DevComponents.DotNetBar.ButtonX()
        Me.BTXAddSeller = New DevComponents.DotNetBar.ButtonX()
        Me.BTXAddBuyer = New DevComponents.DotNetBar.ButtonX()
        Me.BTXAddDriver = New DevComponents.DotNetBar.ButtonX()
        Me.BTXAddTruckType = New DevComponents.DotNetBar.ButtonX()
        Me.BTXAddOrigin = New DevComponents.DotNetBar.ButtonX()
        Me.BTXAddDestination = New DevComponents.DotNetBar.ButtonX()
        Me.MTXBDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TXBWeightDrop = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TXBOriginNumber = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TXBRemark = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TXBFirstWeight = New System.Windows.Forms.TextBox()
        Me.TXBSecondWeight = New System.Windows.Forms.TextBox()
        Me.TXBNetWeight = New System.Windows.Forms.TextBox()
        Me.TXBFirstDate = New System.Windows.Forms.MaskedTextBox()
        Me.TXBSecondDate = New System.Windows.Forms.MaskedTextBox()
        Me.TXBFirstTime = New System.Windows.Forms.MaskedTextBox()
        Me.TXBSecondTime = New System.Windows.Forms.MaskedTextBox()
        Me.TXBFirstTariff = New System.Windows.Forms.TextBox()
        Me.TXBSecondTariff = New System.Windows.Forms.TextBox()
        Me.TXBFTotalTariff = New System.Windows.Forms.TextBox()
        Me.TXBReceiptNumber = New System.Windows.Forms.TextBox()
        Me.TXBOriginWeight = New System.Windows.Forms.TextBox()
        Me.TXBDiscount = New System.Windows.Forms.TextBox()
        Me.TXBTax = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.RBTExport = New System.Windows.Forms.RadioButton()
        Me.RBTImport = New System.Windows.Forms.RadioButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TXBWarePrice = New System.Windows.Forms.TextBox()
        Me.TXBOriginDate = New System.Windows.Forms.TextBox()
        Me.BTXFirstPic = New DevComponents.DotNetBar.ButtonX()
        Me.BTXSecondPic = New DevComponents.DotNetBar.ButtonX()
        Me.BTXReadSecondWeight = New DevComponents.DotNetBar.ButtonX()
        Me.BTXReadFirstWeight = New DevComponents.DotNetBar.ButtonX()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.BTXUniqeSearch = New DevComponents.DotNetBar.ButtonX()
        Me.BTXNewReceipt = New DevComponents.DotNetBar.ButtonX()
        Me.BTXFastReceipt = New DevComponents.DotNetBar.ButtonX()
        Me.TXBLpNumber3 = New System.Windows.Forms.TextBox()
        Me.TXBUniqeCode = New System.Windows.Forms.TextBox()
        Me.TXBLpNumber2left = New System.Windows.Forms.TextBox()
        Me.CBXLpLetter = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TXBLpnumber2Right = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BTXExit = New DevComponents.DotNetBar.ButtonX()
        Me.BTXCancel = New DevComponents.DotNetBar.ButtonX()
        Me.BTXSave = New DevComponents.DotNetBar.ButtonX()
        Me.BTXDelete = New DevComponents.DotNetBar.ButtonX()
        Me.BTXSearch = New DevComponents.DotNetBar.ButtonX()
        Me.ErrorMessage = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TimerCheckPelak = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.BSWare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSSeller, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSBuyer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSDriver, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSTruckType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSOrigin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSDestination, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.ErrorMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 90.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1206, 555)
        Me.TableLayoutPanel1.TabIndex = 260
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 14
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.197588!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.949652!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.575119!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.4674!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.256881!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.183549!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.5536607!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.62688!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.66992!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.799323!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.162644!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.88281!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.337289!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.337289!))
        Me.TableLayoutPanel3.Controls.Add(Me.BTXNewReceiptNumber, 13, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label4, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label6, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label7, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Label5, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Label8, 0, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.Label9, 0, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.Label10, 0, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.TXBIDWare, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.TXBIDSeller, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.TXBIDBuyer, 1, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.TXBIDDriver, 1, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.TXBIDTruckType, 1, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.TXBIDOrigin, 1, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.TXBIDDestination, 1, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.CBXWare, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.CBXSeller, 2, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.CBXBuyer, 2, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.CBXDriver, 2, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.CBXTruckType, 2, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.CBXOrigin, 2, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.CBXDestination, 2, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.BTXAddWare, 5, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.BTXAddSeller, 5, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.BTXAddBuyer, 5, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.BTXAddDriver, 5, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.BTXAddTruckType, 5, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.BTXAddOrigin, 5, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.BTXAddDestination, 5, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.MTXBDate, 8, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label11, 7, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label23, 7, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.TXBWeightDrop, 8, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label12, 7, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.TXBOriginNumber, 8, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label26, 7, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.TXBRemark, 8, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Label15, 7, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label17, 7, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.Label19, 7, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.TXBFirstWeight, 8, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.TXBSecondWeight, 8, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.TXBNetWeight, 8, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.TXBFirstDate, 9, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.TXBSecondDate, 9, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.TXBFirstTime, 10, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.TXBSecondTime, 10, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.TXBFirstTariff, 11, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.TXBSecondTariff, 11, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.TXBFTotalTariff, 11, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.TXBReceiptNumber, 11, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TXBOriginWeight, 11, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.TXBDiscount, 11, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.TXBTax, 11, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label14, 10, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label20, 10, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label18, 10, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label16, 10, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.RBTExport, 12, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.RBTImport, 11, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Label13, 10, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Label21, 7, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.TXBWarePrice, 8, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.TXBOriginDate, 8, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.BTXFirstPic, 13, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.BTXSecondPic, 13, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.BTXReadSecondWeight, 12, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.BTXReadFirstWeight, 12, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.Label25, 12, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.Label22, 10, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.Label24, 7, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.Label27, 9, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.GroupBox1, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 58)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel3.RowCount = 10
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1200, 494)
        Me.TableLayoutPanel3.TabIndex = 200
        '
        'BTXNewReceiptNumber
        '
        Me.BTXNewReceiptNumber.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXNewReceiptNumber.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BTXNewReceiptNumber.Dock = System.Windows.Forms.DockStyle.Top
        Me.BTXNewReceiptNumber.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXNewReceiptNumber.Image = CType(resources.GetObject("BTXNewReceiptNumber.Image"), System.Drawing.Image)
        Me.BTXNewReceiptNumber.ImageFixedSize = New System.Drawing.Size(25, 25)
        Me.BTXNewReceiptNumber.Location = New System.Drawing.Point(3, 26)
        Me.BTXNewReceiptNumber.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXNewReceiptNumber.Name = "BTXNewReceiptNumber"
        Me.BTXNewReceiptNumber.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXNewReceiptNumber.Size = New System.Drawing.Size(64, 32)
        Me.BTXNewReceiptNumber.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXNewReceiptNumber.TabIndex = 223
        Me.BTXNewReceiptNumber.TabStop = False
        Me.BTXNewReceiptNumber.Tooltip = "درج شماره قبض جدید"
        Me.BTXNewReceiptNumber.Visible = False
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label4.Font = New System.Drawing.Font("B Mitra", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(1117, 147)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(80, 49)
        Me.Label4.TabIndex = 127
        Me.Label4.Text = "کالا :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label6.Font = New System.Drawing.Font("B Mitra", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(1117, 196)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(80, 49)
        Me.Label6.TabIndex = 128
        Me.Label6.Text = "فروشنده :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label7.Font = New System.Drawing.Font("B Mitra", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.Location = New System.Drawing.Point(1117, 245)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(80, 49)
        Me.Label7.TabIndex = 129
        Me.Label7.Text = "خریدار :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label5.Font = New System.Drawing.Font("B Mitra", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(1117, 294)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(80, 49)
        Me.Label5.TabIndex = 130
        Me.Label5.Text = " راننده :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label8.Font = New System.Drawing.Font("B Mitra", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.Location = New System.Drawing.Point(1117, 343)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(80, 49)
        Me.Label8.TabIndex = 131
        Me.Label8.Text = "نوع خودرو :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label9.Font = New System.Drawing.Font("B Mitra", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label9.Location = New System.Drawing.Point(1117, 392)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(80, 49)
        Me.Label9.TabIndex = 132
        Me.Label9.Text = "مبدا :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label10.Font = New System.Drawing.Font("B Mitra", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label10.Location = New System.Drawing.Point(1117, 441)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label10.Size = New System.Drawing.Size(80, 53)
        Me.Label10.TabIndex = 133
        Me.Label10.Text = "مقصد :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TXBIDWare
        '
        Me.TXBIDWare.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBIDWare.Enabled = False
        Me.TXBIDWare.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBIDWare.Location = New System.Drawing.Point(1034, 149)
        Me.TXBIDWare.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBIDWare.MaxLength = 5
        Me.TXBIDWare.Name = "TXBIDWare"
        Me.TXBIDWare.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBIDWare.Size = New System.Drawing.Size(77, 42)
        Me.TXBIDWare.TabIndex = 11
        Me.TXBIDWare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXBIDSeller
        '
        Me.TXBIDSeller.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBIDSeller.Enabled = False
        Me.TXBIDSeller.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBIDSeller.Location = New System.Drawing.Point(1034, 198)
        Me.TXBIDSeller.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBIDSeller.MaxLength = 5
        Me.TXBIDSeller.Name = "TXBIDSeller"
        Me.TXBIDSeller.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBIDSeller.Size = New System.Drawing.Size(77, 42)
        Me.TXBIDSeller.TabIndex = 12
        Me.TXBIDSeller.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXBIDBuyer
        '
        Me.TXBIDBuyer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBIDBuyer.Enabled = False
        Me.TXBIDBuyer.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBIDBuyer.Location = New System.Drawing.Point(1034, 247)
        Me.TXBIDBuyer.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBIDBuyer.MaxLength = 5
        Me.TXBIDBuyer.Name = "TXBIDBuyer"
        Me.TXBIDBuyer.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBIDBuyer.Size = New System.Drawing.Size(77, 42)
        Me.TXBIDBuyer.TabIndex = 13
        Me.TXBIDBuyer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXBIDDriver
        '
        Me.TXBIDDriver.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBIDDriver.Enabled = False
        Me.TXBIDDriver.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBIDDriver.Location = New System.Drawing.Point(1034, 296)
        Me.TXBIDDriver.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBIDDriver.MaxLength = 5
        Me.TXBIDDriver.Name = "TXBIDDriver"
        Me.TXBIDDriver.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBIDDriver.Size = New System.Drawing.Size(77, 42)
        Me.TXBIDDriver.TabIndex = 14
        Me.TXBIDDriver.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXBIDTruckType
        '
        Me.TXBIDTruckType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBIDTruckType.Enabled = False
        Me.TXBIDTruckType.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBIDTruckType.Location = New System.Drawing.Point(1034, 345)
        Me.TXBIDTruckType.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBIDTruckType.MaxLength = 5
        Me.TXBIDTruckType.Name = "TXBIDTruckType"
        Me.TXBIDTruckType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBIDTruckType.Size = New System.Drawing.Size(77, 42)
        Me.TXBIDTruckType.TabIndex = 15
        Me.TXBIDTruckType.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXBIDOrigin
        '
        Me.TXBIDOrigin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBIDOrigin.Enabled = False
        Me.TXBIDOrigin.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBIDOrigin.Location = New System.Drawing.Point(1034, 394)
        Me.TXBIDOrigin.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBIDOrigin.MaxLength = 5
        Me.TXBIDOrigin.Name = "TXBIDOrigin"
        Me.TXBIDOrigin.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBIDOrigin.Size = New System.Drawing.Size(77, 42)
        Me.TXBIDOrigin.TabIndex = 16
        Me.TXBIDOrigin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXBIDDestination
        '
        Me.TXBIDDestination.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBIDDestination.Enabled = False
        Me.TXBIDDestination.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBIDDestination.Location = New System.Drawing.Point(1034, 443)
        Me.TXBIDDestination.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBIDDestination.MaxLength = 5
        Me.TXBIDDestination.Name = "TXBIDDestination"
        Me.TXBIDDestination.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBIDDestination.Size = New System.Drawing.Size(77, 42)
        Me.TXBIDDestination.TabIndex = 17
        Me.TXBIDDestination.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBXWare
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.CBXWare, 3)
        Me.CBXWare.DataSource = Me.BSWare
        Me.CBXWare.DisplayMember = "WareName"
        Me.CBXWare.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXWare.DropDownHeight = 250
        Me.CBXWare.Enabled = False
        Me.CBXWare.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXWare.FormattingEnabled = True
        Me.CBXWare.IntegralHeight = False
        Me.CBXWare.Location = New System.Drawing.Point(780, 149)
        Me.CBXWare.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXWare.MaxDropDownItems = 10
        Me.CBXWare.Name = "CBXWare"
        Me.CBXWare.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXWare.Size = New System.Drawing.Size(248, 43)
        Me.CBXWare.TabIndex = 18
        Me.CBXWare.ValueMember = "ID"
        '
        'CBXSeller
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.CBXSeller, 3)
        Me.CBXSeller.DataSource = Me.BSSeller
        Me.CBXSeller.DisplayMember = "PersonName"
        Me.CBXSeller.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXSeller.DropDownHeight = 250
        Me.CBXSeller.Enabled = False
        Me.CBXSeller.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXSeller.FormattingEnabled = True
        Me.CBXSeller.IntegralHeight = False
        Me.CBXSeller.Location = New System.Drawing.Point(780, 198)
        Me.CBXSeller.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXSeller.MaxDropDownItems = 10
        Me.CBXSeller.Name = "CBXSeller"
        Me.CBXSeller.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXSeller.Size = New System.Drawing.Size(248, 43)
        Me.CBXSeller.TabIndex = 19
        Me.CBXSeller.ValueMember = "ID"
        '
        'BSSeller
        '
        Me.BSSeller.AllowNew = True
        '
        'CBXBuyer
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.CBXBuyer, 3)
        Me.CBXBuyer.DataSource = Me.BSBuyer
        Me.CBXBuyer.DisplayMember = "PersonName"
        Me.CBXBuyer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXBuyer.DropDownHeight = 150
        Me.CBXBuyer.Enabled = False
        Me.CBXBuyer.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXBuyer.FormattingEnabled = True
        Me.CBXBuyer.IntegralHeight = False
        Me.CBXBuyer.Location = New System.Drawing.Point(780, 247)
        Me.CBXBuyer.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXBuyer.MaxDropDownItems = 10
        Me.CBXBuyer.Name = "CBXBuyer"
        Me.CBXBuyer.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXBuyer.Size = New System.Drawing.Size(248, 43)
        Me.CBXBuyer.TabIndex = 20
        Me.CBXBuyer.ValueMember = "ID"
        '
        'CBXDriver
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.CBXDriver, 3)
        Me.CBXDriver.DataSource = Me.BSDriver
        Me.CBXDriver.DisplayMember = "PersonName"
        Me.CBXDriver.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXDriver.DropDownHeight = 250
        Me.CBXDriver.Enabled = False
        Me.CBXDriver.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXDriver.FormattingEnabled = True
        Me.CBXDriver.IntegralHeight = False
        Me.CBXDriver.Location = New System.Drawing.Point(780, 296)
        Me.CBXDriver.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXDriver.MaxDropDownItems = 10
        Me.CBXDriver.Name = "CBXDriver"
        Me.CBXDriver.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXDriver.Size = New System.Drawing.Size(248, 43)
        Me.CBXDriver.TabIndex = 21
        Me.CBXDriver.ValueMember = "ID"
        '
        'CBXTruckType
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.CBXTruckType, 3)
        Me.CBXTruckType.DataSource = Me.BSTruckType
        Me.CBXTruckType.DisplayMember = "TruckName"
        Me.CBXTruckType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXTruckType.DropDownHeight = 150
        Me.CBXTruckType.Enabled = False
        Me.CBXTruckType.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXTruckType.FormattingEnabled = True
        Me.CBXTruckType.IntegralHeight = False
        Me.CBXTruckType.Location = New System.Drawing.Point(780, 345)
        Me.CBXTruckType.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXTruckType.MaxDropDownItems = 10
        Me.CBXTruckType.Name = "CBXTruckType"
        Me.CBXTruckType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXTruckType.Size = New System.Drawing.Size(248, 43)
        Me.CBXTruckType.TabIndex = 22
        Me.CBXTruckType.ValueMember = "ID"
        '
        'CBXOrigin
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.CBXOrigin, 3)
        Me.CBXOrigin.DataSource = Me.BSOrigin
        Me.CBXOrigin.DisplayMember = "OriginDestinationName"
        Me.CBXOrigin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXOrigin.DropDownHeight = 150
        Me.CBXOrigin.Enabled = False
        Me.CBXOrigin.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXOrigin.FormattingEnabled = True
        Me.CBXOrigin.IntegralHeight = False
        Me.CBXOrigin.Location = New System.Drawing.Point(780, 394)
        Me.CBXOrigin.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXOrigin.MaxDropDownItems = 10
        Me.CBXOrigin.Name = "CBXOrigin"
        Me.CBXOrigin.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXOrigin.Size = New System.Drawing.Size(248, 43)
        Me.CBXOrigin.TabIndex = 23
        Me.CBXOrigin.ValueMember = "ID"
        '
        'CBXDestination
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.CBXDestination, 3)
        Me.CBXDestination.DataSource = Me.BSDestination
        Me.CBXDestination.DisplayMember = "OriginDestinationName"
        Me.CBXDestination.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXDestination.DropDownHeight = 150
        Me.CBXDestination.Enabled = False
        Me.CBXDestination.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXDestination.FormattingEnabled = True
        Me.CBXDestination.IntegralHeight = False
        Me.CBXDestination.Location = New System.Drawing.Point(780, 443)
        Me.CBXDestination.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXDestination.MaxDropDownItems = 10
        Me.CBXDestination.Name = "CBXDestination"
        Me.CBXDestination.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXDestination.Size = New System.Drawing.Size(248, 43)
        Me.CBXDestination.TabIndex = 24
        Me.CBXDestination.ValueMember = "ID"
        '
        'BTXAddWare
        '
        Me.BTXAddWare.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXAddWare.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.TableLayoutPanel3.SetColumnSpan(Me.BTXAddWare, 2)
        Me.BTXAddWare.Dock = System.Windows.Forms.DockStyle.Top
        Me.BTXAddWare.Enabled = False
        Me.BTXAddWare.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXAddWare.Image = CType(resources.GetObject("BTXAddWare.Image"), System.Drawing.Image)
        Me.BTXAddWare.ImageFixedSize = New System.Drawing.Size(25, 25)
        Me.BTXAddWare.Location = New System.Drawing.Point(736, 149)
        Me.BTXAddWare.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXAddWare.Name = "BTXAddWare"
        Me.BTXAddWare.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXAddWare.Size = New System.Drawing.Size(38, 31)
        Me.BTXAddWare.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXAddWare.TabIndex = 142
        Me.BTXAddWare.TabStop = False
        '
        'BTXAddSeller
        '
        Me.BTXAddSeller.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXAddSeller.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.TableLayoutPanel3.SetColumnSpan(Me.BTXAddSeller, 2)
        Me.BTXAddSeller.Dock = System.Windows.Forms.DockStyle.Top
        Me.BTXAddSeller.Enabled = False
        Me.BTXAddSeller.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXAddSeller.Image = CType(resources.GetObject("BTXAddSeller.Image"), System.Drawing.Image)
        Me.BTXAddSeller.ImageFixedSize = New System.Drawing.Size(25, 25)
        Me.BTXAddSeller.Location = New System.Drawing.Point(736, 198)
        Me.BTXAddSeller.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXAddSeller.Name = "BTXAddSeller"
        Me.BTXAddSeller.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXAddSeller.Size = New System.Drawing.Size(38, 31)
        Me.BTXAddSeller.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXAddSeller.TabIndex = 142
        Me.BTXAddSeller.TabStop = False
        '
        'BTXAddBuyer
        '
        Me.BTXAddBuyer.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXAddBuyer.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.TableLayoutPanel3.SetColumnSpan(Me.BTXAddBuyer, 2)
        Me.BTXAddBuyer.Dock = System.Windows.Forms.DockStyle.Top
        Me.BTXAddBuyer.Enabled = False
        Me.BTXAddBuyer.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXAddBuyer.Image = CType(resources.GetObject("BTXAddBuyer.Image"), System.Drawing.Image)
        Me.BTXAddBuyer.ImageFixedSize = New System.Drawing.Size(25, 25)
        Me.BTXAddBuyer.Location = New System.Drawing.Point(736, 247)
        Me.BTXAddBuyer.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXAddBuyer.Name = "BTXAddBuyer"
        Me.BTXAddBuyer.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXAddBuyer.Size = New System.Drawing.Size(38, 31)
        Me.BTXAddBuyer.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXAddBuyer.TabIndex = 142
        Me.BTXAddBuyer.TabStop = False
        '
        'BTXAddDriver
        '
        Me.BTXAddDriver.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXAddDriver.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.TableLayoutPanel3.SetColumnSpan(Me.BTXAddDriver, 2)
        Me.BTXAddDriver.Dock = System.Windows.Forms.DockStyle.Top
        Me.BTXAddDriver.Enabled = False
        Me.BTXAddDriver.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXAddDriver.Image = CType(resources.GetObject("BTXAddDriver.Image"), System.Drawing.Image)
        Me.BTXAddDriver.ImageFixedSize = New System.Drawing.Size(25, 25)
        Me.BTXAddDriver.Location = New System.Drawing.Point(736, 296)
        Me.BTXAddDriver.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXAddDriver.Name = "BTXAddDriver"
        Me.BTXAddDriver.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXAddDriver.Size = New System.Drawing.Size(38, 31)
        Me.BTXAddDriver.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXAddDriver.TabIndex = 142
        Me.BTXAddDriver.TabStop = False
        '
        'BTXAddTruckType
        '
        Me.BTXAddTruckType.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXAddTruckType.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.TableLayoutPanel3.SetColumnSpan(Me.BTXAddTruckType, 2)
        Me.BTXAddTruckType.Dock = System.Windows.Forms.DockStyle.Top
        Me.BTXAddTruckType.Enabled = False
        Me.BTXAddTruckType.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXAddTruckType.Image = CType(resources.GetObject("BTXAddTruckType.Image"), System.Drawing.Image)
        Me.BTXAddTruckType.ImageFixedSize = New System.Drawing.Size(25, 25)
        Me.BTXAddTruckType.Location = New System.Drawing.Point(736, 345)
        Me.BTXAddTruckType.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXAddTruckType.Name = "BTXAddTruckType"
        Me.BTXAddTruckType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXAddTruckType.Size = New System.Drawing.Size(38, 33)
        Me.BTXAddTruckType.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXAddTruckType.TabIndex = 142
        Me.BTXAddTruckType.TabStop = False
        '
        'BTXAddOrigin
        '
        Me.BTXAddOrigin.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXAddOrigin.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.TableLayoutPanel3.SetColumnSpan(Me.BTXAddOrigin, 2)
        Me.BTXAddOrigin.Dock = System.Windows.Forms.DockStyle.Top
        Me.BTXAddOrigin.Enabled = False
        Me.BTXAddOrigin.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXAddOrigin.Image = CType(resources.GetObject("BTXAddOrigin.Image"), System.Drawing.Image)
        Me.BTXAddOrigin.ImageFixedSize = New System.Drawing.Size(25, 25)
        Me.BTXAddOrigin.Location = New System.Drawing.Point(736, 394)
        Me.BTXAddOrigin.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXAddOrigin.Name = "BTXAddOrigin"
        Me.BTXAddOrigin.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXAddOrigin.Size = New System.Drawing.Size(38, 33)
        Me.BTXAddOrigin.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXAddOrigin.TabIndex = 142
        Me.BTXAddOrigin.TabStop = False
        '
        'BTXAddDestination
        '
        Me.BTXAddDestination.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXAddDestination.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.TableLayoutPanel3.SetColumnSpan(Me.BTXAddDestination, 2)
        Me.BTXAddDestination.Dock = System.Windows.Forms.DockStyle.Top
        Me.BTXAddDestination.Enabled = False
        Me.BTXAddDestination.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXAddDestination.Image = CType(resources.GetObject("BTXAddDestination.Image"), System.Drawing.Image)
        Me.BTXAddDestination.ImageFixedSize = New System.Drawing.Size(25, 25)
        Me.BTXAddDestination.Location = New System.Drawing.Point(736, 443)
        Me.BTXAddDestination.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXAddDestination.Name = "BTXAddDestination"
        Me.BTXAddDestination.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXAddDestination.Size = New System.Drawing.Size(38, 32)
        Me.BTXAddDestination.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXAddDestination.TabIndex = 142
        Me.BTXAddDestination.TabStop = False
        '
        'MTXBDate
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.MTXBDate, 2)
        Me.MTXBDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MTXBDate.Enabled = False
        Me.MTXBDate.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold)
        Me.MTXBDate.Location = New System.Drawing.Point(388, 27)
        Me.MTXBDate.Mask = "####/##/##"
        Me.MTXBDate.Name = "MTXBDate"
        Me.MTXBDate.Size = New System.Drawing.Size(203, 43)
        Me.MTXBDate.TabIndex = 144
        Me.MTXBDate.TabStop = False
        Me.MTXBDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label11.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label11.Location = New System.Drawing.Point(597, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label11.Size = New System.Drawing.Size(133, 74)
        Me.Label11.TabIndex = 143
        Me.Label11.Text = "تاریخ :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label23.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label23.Location = New System.Drawing.Point(597, 196)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label23.Size = New System.Drawing.Size(133, 49)
        Me.Label23.TabIndex = 149
        Me.Label23.Text = "افت وزن% :"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TXBWeightDrop
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.TXBWeightDrop, 2)
        Me.TXBWeightDrop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBWeightDrop.Enabled = False
        Me.TXBWeightDrop.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBWeightDrop.Location = New System.Drawing.Point(388, 198)
        Me.TXBWeightDrop.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBWeightDrop.MaxLength = 2
        Me.TXBWeightDrop.Name = "TXBWeightDrop"
        Me.TXBWeightDrop.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBWeightDrop.Size = New System.Drawing.Size(203, 42)
        Me.TXBWeightDrop.TabIndex = 29
        Me.TXBWeightDrop.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label12.Font = New System.Drawing.Font("B Mitra", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label12.Location = New System.Drawing.Point(597, 98)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label12.Size = New System.Drawing.Size(133, 49)
        Me.Label12.TabIndex = 154
        Me.Label12.Text = "شماره بارنامه :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TXBOriginNumber
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.TXBOriginNumber, 2)
        Me.TXBOriginNumber.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBOriginNumber.Enabled = False
        Me.TXBOriginNumber.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBOriginNumber.Location = New System.Drawing.Point(388, 100)
        Me.TXBOriginNumber.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBOriginNumber.MaxLength = 25
        Me.TXBOriginNumber.Name = "TXBOriginNumber"
        Me.TXBOriginNumber.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBOriginNumber.Size = New System.Drawing.Size(203, 42)
        Me.TXBOriginNumber.TabIndex = 25
        Me.TXBOriginNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label26.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label26.Location = New System.Drawing.Point(597, 294)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label26.Size = New System.Drawing.Size(133, 49)
        Me.Label26.TabIndex = 151
        Me.Label26.Text = "توضیحات :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TXBRemark
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.TXBRemark, 5)
        Me.TXBRemark.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBRemark.Enabled = False
        Me.TXBRemark.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBRemark.Location = New System.Drawing.Point(73, 296)
        Me.TXBRemark.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBRemark.MaxLength = 150
        Me.TXBRemark.Name = "TXBRemark"
        Me.TXBRemark.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBRemark.Size = New System.Drawing.Size(518, 42)
        Me.TXBRemark.TabIndex = 34
        '
        'Label15
        '
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label15.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label15.Location = New System.Drawing.Point(597, 147)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label15.Size = New System.Drawing.Size(133, 49)
        Me.Label15.TabIndex = 147
        Me.Label15.Text = "تاریخ بارنامه:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label17.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label17.Location = New System.Drawing.Point(597, 343)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label17.Size = New System.Drawing.Size(133, 49)
        Me.Label17.TabIndex = 157
        Me.Label17.Text = "توزین اول :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label19.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label19.Location = New System.Drawing.Point(597, 392)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label19.Size = New System.Drawing.Size(133, 49)
        Me.Label19.TabIndex = 158
        Me.Label19.Text = "توزین دوم :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TXBFirstWeight
        '
        Me.TXBFirstWeight.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXBFirstWeight.BackColor = System.Drawing.SystemColors.Control
        Me.TXBFirstWeight.Enabled = False
        Me.TXBFirstWeight.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBFirstWeight.Location = New System.Drawing.Point(496, 345)
        Me.TXBFirstWeight.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBFirstWeight.MaxLength = 6
        Me.TXBFirstWeight.Name = "TXBFirstWeight"
        Me.TXBFirstWeight.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBFirstWeight.Size = New System.Drawing.Size(93, 43)
        Me.TXBFirstWeight.TabIndex = 34
        Me.TXBFirstWeight.TabStop = False
        Me.TXBFirstWeight.Text = "0"
        Me.TXBFirstWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXBSecondWeight
        '
        Me.TXBSecondWeight.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXBSecondWeight.BackColor = System.Drawing.SystemColors.Control
        Me.TXBSecondWeight.Enabled = False
        Me.TXBSecondWeight.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBSecondWeight.Location = New System.Drawing.Point(496, 394)
        Me.TXBSecondWeight.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBSecondWeight.MaxLength = 6
        Me.TXBSecondWeight.Name = "TXBSecondWeight"
        Me.TXBSecondWeight.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBSecondWeight.Size = New System.Drawing.Size(93, 43)
        Me.TXBSecondWeight.TabIndex = 35
        Me.TXBSecondWeight.TabStop = False
        Me.TXBSecondWeight.Text = "0"
        Me.TXBSecondWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXBNetWeight
        '
        Me.TXBNetWeight.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXBNetWeight.BackColor = System.Drawing.SystemColors.Control
        Me.TXBNetWeight.Enabled = False
        Me.TXBNetWeight.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBNetWeight.Location = New System.Drawing.Point(496, 443)
        Me.TXBNetWeight.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBNetWeight.MaxLength = 6
        Me.TXBNetWeight.Name = "TXBNetWeight"
        Me.TXBNetWeight.ReadOnly = True
        Me.TXBNetWeight.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBNetWeight.Size = New System.Drawing.Size(93, 43)
        Me.TXBNetWeight.TabIndex = 160
        Me.TXBNetWeight.TabStop = False
        Me.TXBNetWeight.Text = "0"
        Me.TXBNetWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXBFirstDate
        '
        Me.TXBFirstDate.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXBFirstDate.Enabled = False
        Me.TXBFirstDate.Font = New System.Drawing.Font("B Mitra", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBFirstDate.Location = New System.Drawing.Point(391, 346)
        Me.TXBFirstDate.Mask = "####/##/##"
        Me.TXBFirstDate.Name = "TXBFirstDate"
        Me.TXBFirstDate.Size = New System.Drawing.Size(93, 35)
        Me.TXBFirstDate.TabIndex = 161
        Me.TXBFirstDate.TabStop = False
        Me.TXBFirstDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXBSecondDate
        '
        Me.TXBSecondDate.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXBSecondDate.Enabled = False
        Me.TXBSecondDate.Font = New System.Drawing.Font("B Mitra", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBSecondDate.Location = New System.Drawing.Point(391, 395)
        Me.TXBSecondDate.Mask = "####/##/##"
        Me.TXBSecondDate.Name = "TXBSecondDate"
        Me.TXBSecondDate.Size = New System.Drawing.Size(93, 35)
        Me.TXBSecondDate.TabIndex = 161
        Me.TXBSecondDate.TabStop = False
        Me.TXBSecondDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXBFirstTime
        '
        Me.TXBFirstTime.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXBFirstTime.Enabled = False
        Me.TXBFirstTime.Font = New System.Drawing.Font("B Mitra", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBFirstTime.Location = New System.Drawing.Point(284, 346)
        Me.TXBFirstTime.Mask = "##:##:##"
        Me.TXBFirstTime.Name = "TXBFirstTime"
        Me.TXBFirstTime.Size = New System.Drawing.Size(93, 35)
        Me.TXBFirstTime.TabIndex = 162
        Me.TXBFirstTime.TabStop = False
        Me.TXBFirstTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXBSecondTime
        '
        Me.TXBSecondTime.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXBSecondTime.Enabled = False
        Me.TXBSecondTime.Font = New System.Drawing.Font("B Mitra", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBSecondTime.Location = New System.Drawing.Point(284, 395)
        Me.TXBSecondTime.Mask = "##:##:##"
        Me.TXBSecondTime.Name = "TXBSecondTime"
        Me.TXBSecondTime.Size = New System.Drawing.Size(93, 35)
        Me.TXBSecondTime.TabIndex = 162
        Me.TXBSecondTime.TabStop = False
        Me.TXBSecondTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXBFirstTariff
        '
        Me.TXBFirstTariff.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBFirstTariff.Enabled = False
        Me.TXBFirstTariff.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBFirstTariff.Location = New System.Drawing.Point(137, 345)
        Me.TXBFirstTariff.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBFirstTariff.MaxLength = 10
        Me.TXBFirstTariff.Name = "TXBFirstTariff"
        Me.TXBFirstTariff.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBFirstTariff.Size = New System.Drawing.Size(136, 42)
        Me.TXBFirstTariff.TabIndex = 27
        Me.TXBFirstTariff.TabStop = False
        Me.TXBFirstTariff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXBSecondTariff
        '
        Me.TXBSecondTariff.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBSecondTariff.Enabled = False
        Me.TXBSecondTariff.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBSecondTariff.Location = New System.Drawing.Point(137, 394)
        Me.TXBSecondTariff.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBSecondTariff.MaxLength = 10
        Me.TXBSecondTariff.Name = "TXBSecondTariff"
        Me.TXBSecondTariff.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBSecondTariff.Size = New System.Drawing.Size(136, 42)
        Me.TXBSecondTariff.TabIndex = 27
        Me.TXBSecondTariff.TabStop = False
        Me.TXBSecondTariff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXBFTotalTariff
        '
        Me.TXBFTotalTariff.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBFTotalTariff.Enabled = False
        Me.TXBFTotalTariff.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBFTotalTariff.Location = New System.Drawing.Point(137, 443)
        Me.TXBFTotalTariff.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBFTotalTariff.MaxLength = 10
        Me.TXBFTotalTariff.Name = "TXBFTotalTariff"
        Me.TXBFTotalTariff.ReadOnly = True
        Me.TXBFTotalTariff.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBFTotalTariff.Size = New System.Drawing.Size(136, 42)
        Me.TXBFTotalTariff.TabIndex = 27
        Me.TXBFTotalTariff.TabStop = False
        Me.TXBFTotalTariff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXBReceiptNumber
        '
        Me.TXBReceiptNumber.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel3.SetColumnSpan(Me.TXBReceiptNumber, 2)
        Me.TXBReceiptNumber.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBReceiptNumber.Enabled = False
        Me.TXBReceiptNumber.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBReceiptNumber.Location = New System.Drawing.Point(73, 26)
        Me.TXBReceiptNumber.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBReceiptNumber.MaxLength = 7
        Me.TXBReceiptNumber.Name = "TXBReceiptNumber"
        Me.TXBReceiptNumber.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBReceiptNumber.Size = New System.Drawing.Size(200, 43)
        Me.TXBReceiptNumber.TabIndex = 146
        Me.TXBReceiptNumber.TabStop = False
        Me.TXBReceiptNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXBOriginWeight
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.TXBOriginWeight, 2)
        Me.TXBOriginWeight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBOriginWeight.Enabled = False
        Me.TXBOriginWeight.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBOriginWeight.Location = New System.Drawing.Point(73, 100)
        Me.TXBOriginWeight.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBOriginWeight.MaxLength = 6
        Me.TXBOriginWeight.Name = "TXBOriginWeight"
        Me.TXBOriginWeight.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBOriginWeight.Size = New System.Drawing.Size(200, 42)
        Me.TXBOriginWeight.TabIndex = 26
        Me.TXBOriginWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXBDiscount
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.TXBDiscount, 2)
        Me.TXBDiscount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBDiscount.Enabled = False
        Me.TXBDiscount.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBDiscount.Location = New System.Drawing.Point(73, 149)
        Me.TXBDiscount.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBDiscount.MaxLength = 2
        Me.TXBDiscount.Name = "TXBDiscount"
        Me.TXBDiscount.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBDiscount.Size = New System.Drawing.Size(200, 42)
        Me.TXBDiscount.TabIndex = 28
        Me.TXBDiscount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXBTax
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.TXBTax, 2)
        Me.TXBTax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBTax.Enabled = False
        Me.TXBTax.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBTax.Location = New System.Drawing.Point(73, 198)
        Me.TXBTax.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBTax.MaxLength = 2
        Me.TXBTax.Name = "TXBTax"
        Me.TXBTax.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBTax.Size = New System.Drawing.Size(200, 42)
        Me.TXBTax.TabIndex = 30
        Me.TXBTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label14.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label14.Location = New System.Drawing.Point(279, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label14.Size = New System.Drawing.Size(103, 74)
        Me.Label14.TabIndex = 145
        Me.Label14.Text = "شماره قبض :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label20
        '
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label20.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label20.Location = New System.Drawing.Point(279, 98)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label20.Size = New System.Drawing.Size(103, 49)
        Me.Label20.TabIndex = 153
        Me.Label20.Text = "وزن مبدا :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label18.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label18.Location = New System.Drawing.Point(279, 147)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label18.Size = New System.Drawing.Size(103, 49)
        Me.Label18.TabIndex = 147
        Me.Label18.Text = "تخفیف %  :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label16.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label16.Location = New System.Drawing.Point(279, 196)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label16.Size = New System.Drawing.Size(103, 49)
        Me.Label16.TabIndex = 147
        Me.Label16.Text = "مالیات% :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RBTExport
        '
        Me.RBTExport.AutoSize = True
        Me.TableLayoutPanel3.SetColumnSpan(Me.RBTExport, 2)
        Me.RBTExport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBTExport.Enabled = False
        Me.RBTExport.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RBTExport.Location = New System.Drawing.Point(20, 248)
        Me.RBTExport.Margin = New System.Windows.Forms.Padding(3, 3, 20, 3)
        Me.RBTExport.Name = "RBTExport"
        Me.RBTExport.Size = New System.Drawing.Size(111, 43)
        Me.RBTExport.TabIndex = 33
        Me.RBTExport.Text = "صادره"
        Me.RBTExport.UseVisualStyleBackColor = True
        '
        'RBTImport
        '
        Me.RBTImport.AutoSize = True
        Me.RBTImport.Checked = True
        Me.RBTImport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RBTImport.Enabled = False
        Me.RBTImport.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RBTImport.Location = New System.Drawing.Point(154, 248)
        Me.RBTImport.Margin = New System.Windows.Forms.Padding(30, 3, 20, 3)
        Me.RBTImport.Name = "RBTImport"
        Me.RBTImport.Size = New System.Drawing.Size(92, 43)
        Me.RBTImport.TabIndex = 32
        Me.RBTImport.TabStop = True
        Me.RBTImport.Text = "وارده"
        Me.RBTImport.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label13.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label13.Location = New System.Drawing.Point(279, 245)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label13.Size = New System.Drawing.Size(103, 49)
        Me.Label13.TabIndex = 151
        Me.Label13.Text = "نوع عملیات :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label21.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label21.Location = New System.Drawing.Point(597, 245)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label21.Size = New System.Drawing.Size(133, 49)
        Me.Label21.TabIndex = 149
        Me.Label21.Text = "قیمت کالا :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TXBWarePrice
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.TXBWarePrice, 2)
        Me.TXBWarePrice.Enabled = False
        Me.TXBWarePrice.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBWarePrice.Location = New System.Drawing.Point(388, 247)
        Me.TXBWarePrice.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBWarePrice.MaxLength = 10
        Me.TXBWarePrice.Name = "TXBWarePrice"
        Me.TXBWarePrice.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBWarePrice.Size = New System.Drawing.Size(203, 42)
        Me.TXBWarePrice.TabIndex = 31
        Me.TXBWarePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXBOriginDate
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.TXBOriginDate, 2)
        Me.TXBOriginDate.Enabled = False
        Me.TXBOriginDate.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBOriginDate.Location = New System.Drawing.Point(388, 149)
        Me.TXBOriginDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBOriginDate.MaxLength = 10
        Me.TXBOriginDate.Name = "TXBOriginDate"
        Me.TXBOriginDate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBOriginDate.Size = New System.Drawing.Size(203, 42)
        Me.TXBOriginDate.TabIndex = 27
        Me.TXBOriginDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BTXFirstPic
        '
        Me.BTXFirstPic.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXFirstPic.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BTXFirstPic.Enabled = False
        Me.BTXFirstPic.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXFirstPic.Image = CType(resources.GetObject("BTXFirstPic.Image"), System.Drawing.Image)
        Me.BTXFirstPic.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXFirstPic.Location = New System.Drawing.Point(9, 345)
        Me.BTXFirstPic.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXFirstPic.Name = "BTXFirstPic"
        Me.BTXFirstPic.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXFirstPic.Size = New System.Drawing.Size(58, 33)
        Me.BTXFirstPic.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXFirstPic.TabIndex = 165
        Me.BTXFirstPic.TabStop = False
        Me.BTXFirstPic.Tooltip = "عکس توزین اول"
        Me.BTXFirstPic.Visible = False
        '
        'BTXSecondPic
        '
        Me.BTXSecondPic.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXSecondPic.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BTXSecondPic.Enabled = False
        Me.BTXSecondPic.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXSecondPic.Image = CType(resources.GetObject("BTXSecondPic.Image"), System.Drawing.Image)
        Me.BTXSecondPic.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXSecondPic.Location = New System.Drawing.Point(9, 394)
        Me.BTXSecondPic.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXSecondPic.Name = "BTXSecondPic"
        Me.BTXSecondPic.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXSecondPic.Size = New System.Drawing.Size(58, 33)
        Me.BTXSecondPic.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXSecondPic.TabIndex = 165
        Me.BTXSecondPic.TabStop = False
        Me.BTXSecondPic.Tooltip = "عکس توزین دوم"
        Me.BTXSecondPic.Visible = False
        '
        'BTXReadSecondWeight
        '
        Me.BTXReadSecondWeight.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXReadSecondWeight.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BTXReadSecondWeight.Enabled = False
        Me.BTXReadSecondWeight.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXReadSecondWeight.Image = CType(resources.GetObject("BTXReadSecondWeight.Image"), System.Drawing.Image)
        Me.BTXReadSecondWeight.ImageFixedSize = New System.Drawing.Size(30, 30)
        Me.BTXReadSecondWeight.Location = New System.Drawing.Point(73, 394)
        Me.BTXReadSecondWeight.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXReadSecondWeight.Name = "BTXReadSecondWeight"
        Me.BTXReadSecondWeight.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXReadSecondWeight.Size = New System.Drawing.Size(58, 33)
        Me.BTXReadSecondWeight.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXReadSecondWeight.TabIndex = 165
        Me.BTXReadSecondWeight.TabStop = False
        Me.BTXReadSecondWeight.Tooltip = "خواندن وزن از نمایشگر"
        '
        'BTXReadFirstWeight
        '
        Me.BTXReadFirstWeight.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXReadFirstWeight.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BTXReadFirstWeight.Enabled = False
        Me.BTXReadFirstWeight.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXReadFirstWeight.Image = CType(resources.GetObject("BTXReadFirstWeight.Image"), System.Drawing.Image)
        Me.BTXReadFirstWeight.ImageFixedSize = New System.Drawing.Size(30, 30)
        Me.BTXReadFirstWeight.Location = New System.Drawing.Point(73, 345)
        Me.BTXReadFirstWeight.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXReadFirstWeight.Name = "BTXReadFirstWeight"
        Me.BTXReadFirstWeight.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXReadFirstWeight.Size = New System.Drawing.Size(58, 33)
        Me.BTXReadFirstWeight.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXReadFirstWeight.TabIndex = 165
        Me.BTXReadFirstWeight.TabStop = False
        Me.BTXReadFirstWeight.Tooltip = "خواندن وزن از نمایشگر"
        '
        'Label25
        '
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label25.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label25.Location = New System.Drawing.Point(73, 441)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label25.Size = New System.Drawing.Size(58, 53)
        Me.Label25.TabIndex = 164
        Me.Label25.Text = "ریال"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label22.Font = New System.Drawing.Font("B Mitra", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label22.Location = New System.Drawing.Point(279, 441)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label22.Size = New System.Drawing.Size(103, 53)
        Me.Label22.TabIndex = 164
        Me.Label22.Text = "مجموع تعرفه :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label24.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label24.Location = New System.Drawing.Point(597, 441)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label24.Size = New System.Drawing.Size(133, 53)
        Me.Label24.TabIndex = 159
        Me.Label24.Text = "خالص :"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label27.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label27.Location = New System.Drawing.Point(388, 441)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label27.Size = New System.Drawing.Size(99, 53)
        Me.Label27.TabIndex = 159
        Me.Label27.Text = "کیلوگرم"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.GroupBox1, 7)
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel4)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Font = New System.Drawing.Font("B Mitra", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(736, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.TableLayoutPanel3.SetRowSpan(Me.GroupBox1, 3)
        Me.GroupBox1.Size = New System.Drawing.Size(461, 141)
        Me.GroupBox1.TabIndex = 222
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "عامل شناسایی"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 15
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.666667!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.666667!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.666667!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.666667!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.666667!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.666667!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.666667!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.666667!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.666667!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.666667!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.666667!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.666667!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.666667!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.666667!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.666667!))
        Me.TableLayoutPanel4.Controls.Add(Me.BTXUniqeSearch, 14, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.BTXNewReceipt, 14, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.BTXFastReceipt, 14, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.TXBLpNumber3, 5, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.TXBUniqeCode, 3, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.TXBLpNumber2left, 11, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.CBXLpLetter, 8, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label3, 0, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.TXBLpnumber2Right, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 29)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 12
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333335!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333335!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333335!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333335!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333335!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333335!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333335!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333335!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333335!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333335!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.666667!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 18.33333!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(455, 109)
        Me.TableLayoutPanel4.TabIndex = 205
        '
        'BTXUniqeSearch
        '
        Me.BTXUniqeSearch.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXUniqeSearch.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BTXUniqeSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXUniqeSearch.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXUniqeSearch.Image = CType(resources.GetObject("BTXUniqeSearch.Image"), System.Drawing.Image)
        Me.BTXUniqeSearch.ImageFixedSize = New System.Drawing.Size(25, 25)
        Me.BTXUniqeSearch.Location = New System.Drawing.Point(0, 64)
        Me.BTXUniqeSearch.Margin = New System.Windows.Forms.Padding(0)
        Me.BTXUniqeSearch.Name = "BTXUniqeSearch"
        Me.BTXUniqeSearch.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel4.SetRowSpan(Me.BTXUniqeSearch, 4)
        Me.BTXUniqeSearch.Size = New System.Drawing.Size(35, 45)
        Me.BTXUniqeSearch.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXUniqeSearch.TabIndex = 144
        Me.BTXUniqeSearch.Tooltip = "شناسایی بر اساس کد انحصاری"
        '
        'BTXNewReceipt
        '
        Me.BTXNewReceipt.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXNewReceipt.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BTXNewReceipt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXNewReceipt.Enabled = False
        Me.BTXNewReceipt.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXNewReceipt.Image = CType(resources.GetObject("BTXNewReceipt.Image"), System.Drawing.Image)
        Me.BTXNewReceipt.ImageFixedSize = New System.Drawing.Size(25, 25)
        Me.BTXNewReceipt.Location = New System.Drawing.Point(0, 32)
        Me.BTXNewReceipt.Margin = New System.Windows.Forms.Padding(0)
        Me.BTXNewReceipt.Name = "BTXNewReceipt"
        Me.BTXNewReceipt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel4.SetRowSpan(Me.BTXNewReceipt, 4)
        Me.BTXNewReceipt.Size = New System.Drawing.Size(35, 32)
        Me.BTXNewReceipt.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXNewReceipt.TabIndex = 143
        Me.BTXNewReceipt.Tooltip = "ثبت به عنوان قبض جدید"
        '
        'BTXFastReceipt
        '
        Me.BTXFastReceipt.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXFastReceipt.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BTXFastReceipt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXFastReceipt.Enabled = False
        Me.BTXFastReceipt.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXFastReceipt.Image = CType(resources.GetObject("BTXFastReceipt.Image"), System.Drawing.Image)
        Me.BTXFastReceipt.ImageFixedSize = New System.Drawing.Size(25, 25)
        Me.BTXFastReceipt.Location = New System.Drawing.Point(0, 0)
        Me.BTXFastReceipt.Margin = New System.Windows.Forms.Padding(0)
        Me.BTXFastReceipt.Name = "BTXFastReceipt"
        Me.BTXFastReceipt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel4.SetRowSpan(Me.BTXFastReceipt, 4)
        Me.BTXFastReceipt.Size = New System.Drawing.Size(35, 32)
        Me.BTXFastReceipt.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXFastReceipt.TabIndex = 142
        Me.BTXFastReceipt.Tooltip = "استفاده از قبض سریع"
        '
        'TXBLpNumber3
        '
        Me.TableLayoutPanel4.SetColumnSpan(Me.TXBLpNumber3, 3)
        Me.TXBLpNumber3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBLpNumber3.Font = New System.Drawing.Font("B Titr", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBLpNumber3.Location = New System.Drawing.Point(218, 2)
        Me.TXBLpNumber3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBLpNumber3.MaxLength = 3
        Me.TXBLpNumber3.Name = "TXBLpNumber3"
        Me.TXBLpNumber3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel4.SetRowSpan(Me.TXBLpNumber3, 7)
        Me.TXBLpNumber3.Size = New System.Drawing.Size(84, 66)
        Me.TXBLpNumber3.TabIndex = 8
        Me.TXBLpNumber3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXBUniqeCode
        '
        Me.TableLayoutPanel4.SetColumnSpan(Me.TXBUniqeCode, 10)
        Me.TXBUniqeCode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBUniqeCode.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBUniqeCode.Location = New System.Drawing.Point(68, 66)
        Me.TXBUniqeCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBUniqeCode.MaxLength = 25
        Me.TXBUniqeCode.Name = "TXBUniqeCode"
        Me.TXBUniqeCode.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel4.SetRowSpan(Me.TXBUniqeCode, 3)
        Me.TXBUniqeCode.Size = New System.Drawing.Size(294, 43)
        Me.TXBUniqeCode.TabIndex = 10
        Me.TXBUniqeCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXBLpNumber2left
        '
        Me.TableLayoutPanel4.SetColumnSpan(Me.TXBLpNumber2left, 2)
        Me.TXBLpNumber2left.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBLpNumber2left.Font = New System.Drawing.Font("B Titr", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBLpNumber2left.Location = New System.Drawing.Point(68, 2)
        Me.TXBLpNumber2left.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBLpNumber2left.MaxLength = 2
        Me.TXBLpNumber2left.Name = "TXBLpNumber2left"
        Me.TXBLpNumber2left.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel4.SetRowSpan(Me.TXBLpNumber2left, 7)
        Me.TXBLpNumber2left.Size = New System.Drawing.Size(54, 66)
        Me.TXBLpNumber2left.TabIndex = 6
        Me.TXBLpNumber2left.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBXLpLetter
        '
        Me.CBXLpLetter.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel4.SetColumnSpan(Me.CBXLpLetter, 3)
        Me.CBXLpLetter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXLpLetter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBXLpLetter.Font = New System.Drawing.Font("B Mitra", 22.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXLpLetter.ForeColor = System.Drawing.Color.Black
        Me.CBXLpLetter.FormattingEnabled = True
        Me.CBXLpLetter.Items.AddRange(New Object() {"-", "الف", "ب", "پ", "ت", "ج", "د", "س", "ص", "ط", "ق", "ک", "ع", "ل", "م", "ن", "و", "هـ", "ی"})
        Me.CBXLpLetter.Location = New System.Drawing.Point(128, 2)
        Me.CBXLpLetter.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXLpLetter.MaxLength = 3
        Me.CBXLpLetter.Name = "CBXLpLetter"
        Me.CBXLpLetter.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel4.SetRowSpan(Me.CBXLpLetter, 7)
        Me.CBXLpLetter.Size = New System.Drawing.Size(84, 64)
        Me.CBXLpLetter.TabIndex = 7
        '
        'Label3
        '
        Me.TableLayoutPanel4.SetColumnSpan(Me.Label3, 3)
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("B Mitra", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(368, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel4.SetRowSpan(Me.Label3, 3)
        Me.Label3.Size = New System.Drawing.Size(84, 37)
        Me.Label3.TabIndex = 125
        Me.Label3.Text = "کد انحصاری :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBLpnumber2Right
        '
        Me.TableLayoutPanel4.SetColumnSpan(Me.TXBLpnumber2Right, 2)
        Me.TXBLpnumber2Right.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBLpnumber2Right.Font = New System.Drawing.Font("B Titr", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBLpnumber2Right.Location = New System.Drawing.Point(308, 2)
        Me.TXBLpnumber2Right.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBLpnumber2Right.MaxLength = 2
        Me.TXBLpnumber2Right.Name = "TXBLpnumber2Right"
        Me.TXBLpnumber2Right.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel4.SetRowSpan(Me.TXBLpnumber2Right, 7)
        Me.TXBLpnumber2Right.Size = New System.Drawing.Size(54, 66)
        Me.TXBLpnumber2Right.TabIndex = 9
        Me.TXBLpnumber2Right.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.TableLayoutPanel4.SetColumnSpan(Me.Label2, 3)
        Me.Label2.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(372, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel4.SetRowSpan(Me.Label2, 7)
        Me.Label2.Size = New System.Drawing.Size(80, 56)
        Me.Label2.TabIndex = 120
        Me.Label2.Text = " پلاک :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 10
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.BTXExit, 9, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.BTXCancel, 8, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.BTXSave, 7, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.BTXDelete, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.BTXSearch, 5, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 49.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1200, 49)
        Me.TableLayoutPanel2.TabIndex = 201
        '
        'Label1
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label1, 2)
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("B Mitra", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(963, 3)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(3)
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(234, 43)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "عملیات قبض"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BTXExit
        '
        Me.BTXExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BTXExit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXExit.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXExit.Image = CType(resources.GetObject("BTXExit.Image"), System.Drawing.Image)
        Me.BTXExit.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXExit.Location = New System.Drawing.Point(1, 1)
        Me.BTXExit.Margin = New System.Windows.Forms.Padding(1)
        Me.BTXExit.Name = "BTXExit"
        Me.BTXExit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXExit.Size = New System.Drawing.Size(118, 47)
        Me.BTXExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXExit.TabIndex = 5
        Me.BTXExit.TabStop = False
        Me.BTXExit.Text = "بازگشت"
        '
        'BTXCancel
        '
        Me.BTXCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXCancel.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BTXCancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXCancel.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXCancel.Image = CType(resources.GetObject("BTXCancel.Image"), System.Drawing.Image)
        Me.BTXCancel.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXCancel.Location = New System.Drawing.Point(121, 1)
        Me.BTXCancel.Margin = New System.Windows.Forms.Padding(1)
        Me.BTXCancel.Name = "BTXCancel"
        Me.BTXCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXCancel.Size = New System.Drawing.Size(118, 47)
        Me.BTXCancel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXCancel.TabIndex = 4
        Me.BTXCancel.TabStop = False
        Me.BTXCancel.Text = "انصراف"
        '
        'BTXSave
        '
        Me.BTXSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXSave.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BTXSave.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXSave.Enabled = False
        Me.BTXSave.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXSave.Image = CType(resources.GetObject("BTXSave.Image"), System.Drawing.Image)
        Me.BTXSave.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXSave.Location = New System.Drawing.Point(241, 1)
        Me.BTXSave.Margin = New System.Windows.Forms.Padding(1)
        Me.BTXSave.Name = "BTXSave"
        Me.BTXSave.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXSave.Size = New System.Drawing.Size(118, 47)
        Me.BTXSave.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXSave.TabIndex = 3
        Me.BTXSave.TabStop = False
        Me.BTXSave.Text = "ثبت"
        '
        'BTXDelete
        '
        Me.BTXDelete.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXDelete.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BTXDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXDelete.Enabled = False
        Me.BTXDelete.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXDelete.Image = CType(resources.GetObject("BTXDelete.Image"), System.Drawing.Image)
        Me.BTXDelete.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXDelete.Location = New System.Drawing.Point(361, 1)
        Me.BTXDelete.Margin = New System.Windows.Forms.Padding(1)
        Me.BTXDelete.Name = "BTXDelete"
        Me.BTXDelete.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXDelete.Size = New System.Drawing.Size(118, 47)
        Me.BTXDelete.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXDelete.TabIndex = 2
        Me.BTXDelete.TabStop = False
        Me.BTXDelete.Text = "حذف"
        '
        'BTXSearch
        '
        Me.BTXSearch.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXSearch.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BTXSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXSearch.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXSearch.Image = CType(resources.GetObject("BTXSearch.Image"), System.Drawing.Image)
        Me.BTXSearch.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXSearch.Location = New System.Drawing.Point(481, 1)
        Me.BTXSearch.Margin = New System.Windows.Forms.Padding(1)
        Me.BTXSearch.Name = "BTXSearch"
        Me.BTXSearch.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXSearch.Size = New System.Drawing.Size(118, 47)
        Me.BTXSearch.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXSearch.TabIndex = 1
        Me.BTXSearch.TabStop = False
        Me.BTXSearch.Text = "جستجو"
        '
        'ErrorMessage
        '
        Me.ErrorMessage.ContainerControl = Me
        '
        'TimerCheckPelak
        '
        Me.TimerCheckPelak.Enabled = True
        '
        'UCReceiptOperation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "UCReceiptOperation"
        Me.Size = New System.Drawing.Size(1206, 555)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.BSWare, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSSeller, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSBuyer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSDriver, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSTruckType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSOrigin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSDestination, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.ErrorMessage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
