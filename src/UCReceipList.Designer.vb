<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCReceipList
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
        Dim GridViewTextBoxColumn1 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn2 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn3 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn4 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn5 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn6 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn7 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn8 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn9 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn10 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn11 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn12 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn13 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn14 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn15 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn16 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn17 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn18 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn19 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn20 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn21 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn22 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn23 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn24 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn25 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn26 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn27 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn28 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn29 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn30 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn31 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn32 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn33 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn34 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn35 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCReceipList))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RadGridView2 = New Telerik.WinControls.UI.RadGridView()
        Me.ButtonX6 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX7 = New DevComponents.DotNetBar.ButtonX()
        Me.Panel2.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        CType(Me.RadGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView2.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.RadGridView2)
        Me.Panel2.Controls.Add(Me.PanelEx1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1153, 599)
        Me.Panel2.TabIndex = 1
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.ButtonX7)
        Me.PanelEx1.Controls.Add(Me.ButtonX6)
        Me.PanelEx1.Controls.Add(Me.ButtonX3)
        Me.PanelEx1.Controls.Add(Me.ButtonX5)
        Me.PanelEx1.Controls.Add(Me.ButtonX4)
        Me.PanelEx1.Controls.Add(Me.ButtonX1)
        Me.PanelEx1.Controls.Add(Me.Label1)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PanelEx1.Size = New System.Drawing.Size(1153, 64)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 7
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX3.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonX3.Image = CType(resources.GetObject("ButtonX3.Image"), System.Drawing.Image)
        Me.ButtonX3.ImageFixedSize = New System.Drawing.Size(32, 32)
        Me.ButtonX3.Location = New System.Drawing.Point(17, 10)
        Me.ButtonX3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonX3.Size = New System.Drawing.Size(110, 47)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX3.TabIndex = 50
        Me.ButtonX3.Text = "بازگشت"
        '
        'ButtonX5
        '
        Me.ButtonX5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX5.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX5.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonX5.Image = CType(resources.GetObject("ButtonX5.Image"), System.Drawing.Image)
        Me.ButtonX5.ImageFixedSize = New System.Drawing.Size(32, 32)
        Me.ButtonX5.Location = New System.Drawing.Point(648, 10)
        Me.ButtonX5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonX5.Size = New System.Drawing.Size(110, 47)
        Me.ButtonX5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX5.TabIndex = 48
        Me.ButtonX5.Text = "جدید"
        '
        'ButtonX4
        '
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX4.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonX4.Image = CType(resources.GetObject("ButtonX4.Image"), System.Drawing.Image)
        Me.ButtonX4.ImageFixedSize = New System.Drawing.Size(32, 32)
        Me.ButtonX4.Location = New System.Drawing.Point(532, 10)
        Me.ButtonX4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonX4.Size = New System.Drawing.Size(110, 47)
        Me.ButtonX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX4.TabIndex = 48
        Me.ButtonX4.Text = "ویرایش"
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonX1.Image = CType(resources.GetObject("ButtonX1.Image"), System.Drawing.Image)
        Me.ButtonX1.ImageFixedSize = New System.Drawing.Size(32, 32)
        Me.ButtonX1.Location = New System.Drawing.Point(416, 10)
        Me.ButtonX1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonX1.Size = New System.Drawing.Size(110, 47)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.TabIndex = 48
        Me.ButtonX1.Text = "حذف"
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label1.Font = New System.Drawing.Font("B Mitra", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(760, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(393, 64)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "عملیات قبض"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadGridView2
        '
        Me.RadGridView2.BackColor = System.Drawing.SystemColors.Control
        Me.RadGridView2.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadGridView2.Font = CType(New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte)), System.Drawing.Font)
        Me.RadGridView2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadGridView2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadGridView2.Location = New System.Drawing.Point(0, 64)
        Me.RadGridView2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        '
        '
        '
        GridViewTextBoxColumn1.EnableExpressionEditor = False
        GridViewTextBoxColumn1.FieldName = "ID"
        GridViewTextBoxColumn1.FormatString = ""
        GridViewTextBoxColumn1.HeaderText = "کد"
        GridViewTextBoxColumn1.Name = "ID"
        GridViewTextBoxColumn2.EnableExpressionEditor = False
        GridViewTextBoxColumn2.FieldName = "ReceiptNumber"
        GridViewTextBoxColumn2.FormatString = ""
        GridViewTextBoxColumn2.HeaderText = "سریال قبض"
        GridViewTextBoxColumn2.Name = "ReceiptNumber"
        GridViewTextBoxColumn2.Width = 301
        GridViewTextBoxColumn3.EnableExpressionEditor = False
        GridViewTextBoxColumn3.FieldName = "ReceiptDate"
        GridViewTextBoxColumn3.FormatString = ""
        GridViewTextBoxColumn3.HeaderText = "تاریخ"
        GridViewTextBoxColumn3.Name = "ReceiptDate"
        GridViewTextBoxColumn3.Width = 156
        GridViewTextBoxColumn4.FieldName = "LPNumber"
        GridViewTextBoxColumn4.FormatString = ""
        GridViewTextBoxColumn4.HeaderText = "پلاک(اعداد)"
        GridViewTextBoxColumn4.Name = "LPNumber"
        GridViewTextBoxColumn5.FieldName = "LPLetter"
        GridViewTextBoxColumn5.FormatString = ""
        GridViewTextBoxColumn5.HeaderText = "پلاک (حروف)"
        GridViewTextBoxColumn5.Name = "LPLetter"
        GridViewTextBoxColumn6.FieldName = "UniqeCode"
        GridViewTextBoxColumn6.HeaderText = "کد انحصاری"
        GridViewTextBoxColumn6.Name = "UniqeCode"
        GridViewTextBoxColumn7.HeaderText = "نام کالا"
        GridViewTextBoxColumn7.Name = "column1"
        GridViewTextBoxColumn7.FieldName = "WareName"
        GridViewTextBoxColumn8.HeaderText = "نام فروشنده"
        GridViewTextBoxColumn8.Name = "column2"
        GridViewTextBoxColumn8.FieldName = "SellerName"
        GridViewTextBoxColumn9.HeaderText = "نام خریدار"
        GridViewTextBoxColumn9.Name = "column3"
        GridViewTextBoxColumn9.FieldName = "BuyerName"
        GridViewTextBoxColumn10.HeaderText = "نام راننده"
        GridViewTextBoxColumn10.Name = "column4"
        GridViewTextBoxColumn10.FieldName = "DriverName"
        GridViewTextBoxColumn11.HeaderText = "نوع خودرو"
        GridViewTextBoxColumn11.Name = "column5"
        GridViewTextBoxColumn11.FieldName = "TruckName"
        GridViewTextBoxColumn12.HeaderText = "مبدا"
        GridViewTextBoxColumn12.Name = "column6"
        GridViewTextBoxColumn12.FieldName = "OriginName"
        GridViewTextBoxColumn13.HeaderText = "مقصد"
        GridViewTextBoxColumn13.Name = "column7"
        GridViewTextBoxColumn13.FieldName = "DestinationName"
        GridViewTextBoxColumn14.HeaderText = "شماره قبض مبدا"
        GridViewTextBoxColumn14.Name = "column8"
        GridViewTextBoxColumn14.FieldName = "OriginReceiptNumber"
        GridViewTextBoxColumn15.HeaderText = "تاریخ قبض مبدا"
        GridViewTextBoxColumn15.Name = "column9"
        GridViewTextBoxColumn15.FieldName = "OriginReceiptDate"
        GridViewTextBoxColumn16.HeaderText = "وزن مبدا"
        GridViewTextBoxColumn16.Name = "column10"
        GridViewTextBoxColumn16.FieldName = "OriginReceiptWeight"
        GridViewTextBoxColumn17.HeaderText = "قیمت کالا"
        GridViewTextBoxColumn17.Name = "column11"
        GridViewTextBoxColumn17.FieldName = "WarePrice"
        GridViewTextBoxColumn18.FormatString = ""
        GridViewTextBoxColumn18.HeaderText = "افت وزن"
        GridViewTextBoxColumn18.Name = "column12"
        GridViewTextBoxColumn18.FieldName = "WeightDrop"
        GridViewTextBoxColumn19.FormatString = ""
        GridViewTextBoxColumn19.HeaderText = "درصد افت وزن"
        GridViewTextBoxColumn19.Name = "column13"
        GridViewTextBoxColumn19.FieldName = "WeightDropPercent"
        GridViewTextBoxColumn20.FormatString = ""
        GridViewTextBoxColumn20.HeaderText = "مالیات"
        GridViewTextBoxColumn20.Name = "column14"
        GridViewTextBoxColumn20.FieldName = "Tax"
        GridViewTextBoxColumn21.FormatString = ""
        GridViewTextBoxColumn21.HeaderText = "درصد مالیات"
        GridViewTextBoxColumn21.Name = "column15"
        GridViewTextBoxColumn21.FieldName = "TaxPercent"
        GridViewTextBoxColumn22.HeaderText = "تخفیف"
        GridViewTextBoxColumn22.Name = "column16"
        GridViewTextBoxColumn22.FieldName = "Discount"
        GridViewTextBoxColumn23.HeaderText = "درصد تخفیف"
        GridViewTextBoxColumn23.Name = "column17"
        GridViewTextBoxColumn23.FieldName = "DiscountPercent"
        GridViewTextBoxColumn24.HeaderText = "وزن اول"
        GridViewTextBoxColumn24.Name = "column18"
        GridViewTextBoxColumn24.FieldName = "FirstWeight"
        GridViewTextBoxColumn25.HeaderText = "تاریخ وزن اول"
        GridViewTextBoxColumn25.Name = "column19"
        GridViewTextBoxColumn25.FieldName = "FirstWeightDate"
        GridViewTextBoxColumn26.HeaderText = "زمان وزن اول"
        GridViewTextBoxColumn26.Name = "column20"
        GridViewTextBoxColumn26.FieldName = "FirstWeightTime"
        GridViewTextBoxColumn27.HeaderText = "تعرفه توزین اول"
        GridViewTextBoxColumn27.Name = "column24"
        GridViewTextBoxColumn27.FieldName = "FirstWeightTariff"
        GridViewTextBoxColumn28.HeaderText = "وزن دوم"
        GridViewTextBoxColumn28.Name = "column21"
        GridViewTextBoxColumn28.FieldName = "SecondWeight"
        GridViewTextBoxColumn29.HeaderText = "تاریخ وزن دوم"
        GridViewTextBoxColumn29.Name = "column22"
        GridViewTextBoxColumn29.FieldName = "SecondWeightDate"
        GridViewTextBoxColumn30.HeaderText = "ساعت وزن دوم"
        GridViewTextBoxColumn30.Name = "column23"
        GridViewTextBoxColumn30.FieldName = "SecondWeightTime"
        GridViewTextBoxColumn31.HeaderText = "تعرفه توزین دوم"
        GridViewTextBoxColumn31.Name = "column25"
        GridViewTextBoxColumn31.FieldName = "SecondWeightTariff"
        GridViewTextBoxColumn32.HeaderText = "وضعیت بار"
        GridViewTextBoxColumn32.Name = "column26"
        GridViewTextBoxColumn32.FieldName = "OperateTypeName"
        GridViewTextBoxColumn33.HeaderText = "توضیحات"
        GridViewTextBoxColumn33.Name = "column27"
        GridViewTextBoxColumn33.FieldName = "ReceiptRemark"
        GridViewTextBoxColumn34.HeaderText = "وضعیت قبض"
        GridViewTextBoxColumn34.Name = "column28"
        GridViewTextBoxColumn34.FieldName = "ReceiptStatusName"
        GridViewTextBoxColumn35.HeaderText = "نام کاربر"
        GridViewTextBoxColumn35.Name = "column29"
        GridViewTextBoxColumn35.FieldName = "UserName"
        Me.RadGridView2.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewTextBoxColumn1, GridViewTextBoxColumn2, GridViewTextBoxColumn3, GridViewTextBoxColumn4, GridViewTextBoxColumn5, GridViewTextBoxColumn6, GridViewTextBoxColumn7, GridViewTextBoxColumn8, GridViewTextBoxColumn9, GridViewTextBoxColumn10, GridViewTextBoxColumn11, GridViewTextBoxColumn12, GridViewTextBoxColumn13, GridViewTextBoxColumn14, GridViewTextBoxColumn15, GridViewTextBoxColumn16, GridViewTextBoxColumn17, GridViewTextBoxColumn18, GridViewTextBoxColumn19, GridViewTextBoxColumn20, GridViewTextBoxColumn21, GridViewTextBoxColumn22, GridViewTextBoxColumn23, GridViewTextBoxColumn24, GridViewTextBoxColumn25, GridViewTextBoxColumn26, GridViewTextBoxColumn27, GridViewTextBoxColumn28, GridViewTextBoxColumn29, GridViewTextBoxColumn30, GridViewTextBoxColumn31, GridViewTextBoxColumn32, GridViewTextBoxColumn33, GridViewTextBoxColumn34, GridViewTextBoxColumn35})
        Me.RadGridView2.MasterTemplate.EnableFiltering = True
        Me.RadGridView2.Name = "RadGridView2"
        Me.RadGridView2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RadGridView2.Size = New System.Drawing.Size(1153, 535)
        Me.RadGridView2.TabIndex = 8
        Me.RadGridView2.Text = "RadGridView2"
        '
        'ButtonX6
        '
        Me.ButtonX6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX6.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX6.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonX6.Image = CType(resources.GetObject("ButtonX6.Image"), System.Drawing.Image)
        Me.ButtonX6.ImageFixedSize = New System.Drawing.Size(32, 32)
        Me.ButtonX6.Location = New System.Drawing.Point(133, 10)
        Me.ButtonX6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ButtonX6.Name = "ButtonX6"
        Me.ButtonX6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonX6.Size = New System.Drawing.Size(110, 47)
        Me.ButtonX6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX6.TabIndex = 51
        Me.ButtonX6.Text = "چاپ"
        '
        'ButtonX7
        '
        Me.ButtonX7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX7.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX7.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonX7.Image = CType(resources.GetObject("ButtonX7.Image"), System.Drawing.Image)
        Me.ButtonX7.ImageFixedSize = New System.Drawing.Size(32, 32)
        Me.ButtonX7.Location = New System.Drawing.Point(249, 10)
        Me.ButtonX7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonX7.Size = New System.Drawing.Size(161, 47)
        Me.ButtonX7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX7.TabIndex = 51
        Me.ButtonX7.Text = "حذف جستجو"
        '
        'UCReceipList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel2)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "UCReceipList"
        Me.Size = New System.Drawing.Size(1153, 599)
        Me.Panel2.ResumeLayout(False)
        Me.PanelEx1.ResumeLayout(False)
        CType(Me.RadGridView2.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RadGridView2 As Telerik.WinControls.UI.RadGridView
    Friend WithEvents ButtonX7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX6 As DevComponents.DotNetBar.ButtonX
End Class
