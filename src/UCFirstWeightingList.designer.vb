Imports System.Data.Entity.Core.EntityClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCFirstWeightingList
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
        Me.components = New System.ComponentModel.Container
        Dim GridViewImageColumn3 As Telerik.WinControls.UI.GridViewImageColumn
        Dim GridViewImageColumn4 As Telerik.WinControls.UI.GridViewImageColumn
        Dim GridViewTextBoxColumn1 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn2 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn3 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn4 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn5 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn6 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn7 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn8 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn9 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn10 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn11 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn12 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn13 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn14 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn15 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn16 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn17 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn18 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn19 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn20 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn21 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn22 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn23 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn24 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn25 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn26 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn27 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn28 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn29 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn31 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn32 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn33 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn34 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn35 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn36 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn37 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn38 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn39 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn40 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn41 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn42 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn43 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn44 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn45 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim GridViewTextBoxColumn46 As Telerik.WinControls.UI.GridViewTextBoxColumn
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCFirstWeightingList))
        GridViewTextBoxColumn1 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn21 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn31 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn38 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn39 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn40 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn41 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn42 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn43 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn2 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn3 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn4 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn5 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn6 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn7 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn8 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn9 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn10 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn11 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn12 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn13 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn14 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn15 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn16 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn17 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn18 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn19 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn20 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn22 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn23 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn24 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn25 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn26 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn27 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn28 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn29 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewImageColumn3 = New Telerik.WinControls.UI.GridViewImageColumn
        GridViewTextBoxColumn32 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewImageColumn4 = New Telerik.WinControls.UI.GridViewImageColumn
        GridViewTextBoxColumn33 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn34 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn35 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn36 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn37 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn44 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn45 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        GridViewTextBoxColumn46 = New Telerik.WinControls.UI.GridViewTextBoxColumn
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.BTXExit = New DevComponents.DotNetBar.ButtonX
        Me.BTXSave = New DevComponents.DotNetBar.ButtonX
        Me.Label1 = New System.Windows.Forms.Label
        Me.RGVReceipt = New Telerik.WinControls.UI.RadGridView
        Me.BSReceipt = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.RGVReceipt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RGVReceipt.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSReceipt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 20
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.BTXExit, 18, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXSave, 16, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RGVReceipt, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.RowCount = 10
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1125, 694)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'BTXExit
        '
        Me.BTXExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXExit.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.TableLayoutPanel1.SetColumnSpan(Me.BTXExit, 2)
        Me.BTXExit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXExit.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXExit.Image = CType(resources.GetObject("BTXExit.Image"), System.Drawing.Image)
        Me.BTXExit.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXExit.Location = New System.Drawing.Point(3, 2)
        Me.BTXExit.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXExit.Name = "BTXExit"
        Me.BTXExit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXExit.Size = New System.Drawing.Size(111, 65)
        Me.BTXExit.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.BTXExit.TabIndex = 13
        Me.BTXExit.Text = "بازگشت"
        '
        'BTXSave
        '
        Me.BTXSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXSave.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.TableLayoutPanel1.SetColumnSpan(Me.BTXSave, 2)
        Me.BTXSave.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXSave.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXSave.Image = CType(resources.GetObject("BTXSave.Image"), System.Drawing.Image)
        Me.BTXSave.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXSave.Location = New System.Drawing.Point(120, 2)
        Me.BTXSave.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXSave.Name = "BTXSave"
        Me.BTXSave.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXSave.Size = New System.Drawing.Size(106, 65)
        Me.BTXSave.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.BTXSave.TabIndex = 14
        Me.BTXSave.Text = "انتخاب"
        '
        'Label1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label1, 5)
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("B Mitra", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(848, 3)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(3)
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(274, 63)
        Me.Label1.TabIndex = 49
        Me.Label1.Text = "لیست قبض های ناقص"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RGVReceipt
        '
        Me.RGVReceipt.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel1.SetColumnSpan(Me.RGVReceipt, 20)
        Me.RGVReceipt.Cursor = System.Windows.Forms.Cursors.Default
        Me.RGVReceipt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RGVReceipt.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold)
        Me.RGVReceipt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RGVReceipt.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RGVReceipt.Location = New System.Drawing.Point(3, 71)
        Me.RGVReceipt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        '
        '
        '
        Me.RGVReceipt.MasterTemplate.AllowAddNewRow = False
        GridViewTextBoxColumn1.EnableExpressionEditor = False
        GridViewTextBoxColumn1.FieldName = "ID"
        GridViewTextBoxColumn1.HeaderText = "سریال"
        GridViewTextBoxColumn1.IsVisible = False
        GridViewTextBoxColumn1.Name = "ID"
        GridViewTextBoxColumn1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn1.Width = 98
        GridViewTextBoxColumn21.EnableExpressionEditor = False
        GridViewTextBoxColumn21.FieldName = "ReceiptNumber"
        GridViewTextBoxColumn21.FormatString = ""
        GridViewTextBoxColumn21.HeaderText = "شماره قبض"
        GridViewTextBoxColumn21.Name = "ReceiptNumber"
        GridViewTextBoxColumn21.Width = 110
        GridViewTextBoxColumn31.EnableExpressionEditor = False
        GridViewTextBoxColumn31.FieldName = "ReceiptDate"
        GridViewTextBoxColumn31.FormatString = ""
        GridViewTextBoxColumn31.HeaderText = "تاریخ"
        GridViewTextBoxColumn31.Name = "ReceiptDate"
        GridViewTextBoxColumn31.Width = 107
        GridViewTextBoxColumn38.EnableExpressionEditor = False
        GridViewTextBoxColumn38.FieldName = "LPNumber"
        GridViewTextBoxColumn38.FormatString = ""
        GridViewTextBoxColumn38.HeaderText = "شماره پلاک"
        GridViewTextBoxColumn38.Name = "LPNumber"
        GridViewTextBoxColumn38.Width = 148
        GridViewTextBoxColumn39.EnableExpressionEditor = False
        GridViewTextBoxColumn39.FieldName = "UniqeCode"
        GridViewTextBoxColumn39.FormatString = ""
        GridViewTextBoxColumn39.HeaderText = "کد انحصاری"
        GridViewTextBoxColumn39.Name = "UniqeCode"
        GridViewTextBoxColumn39.Width = 140
        GridViewTextBoxColumn40.EnableExpressionEditor = False
        GridViewTextBoxColumn40.FieldName = "FirstWeight"
        GridViewTextBoxColumn40.FormatString = ""
        GridViewTextBoxColumn40.HeaderText = "وزن اول"
        GridViewTextBoxColumn40.Name = "FirstWeight"
        GridViewTextBoxColumn40.Width = 92
        GridViewTextBoxColumn41.EnableExpressionEditor = False
        GridViewTextBoxColumn41.FieldName = "FirstWeightDate"
        GridViewTextBoxColumn41.FormatString = ""
        GridViewTextBoxColumn41.HeaderText = "تاریخ توزین اول"
        GridViewTextBoxColumn41.Name = "FirstWeightDate"
        GridViewTextBoxColumn41.Width = 149
        GridViewTextBoxColumn42.EnableExpressionEditor = False
        GridViewTextBoxColumn42.FieldName = "FirstWeightTime"
        GridViewTextBoxColumn42.FormatString = ""
        GridViewTextBoxColumn42.HeaderText = "ساعت توزین اول"
        GridViewTextBoxColumn42.Name = "FirstWeightTime"
        GridViewTextBoxColumn42.Width = 153
        GridViewTextBoxColumn43.EnableExpressionEditor = False
        GridViewTextBoxColumn43.FieldName = "SecondWeight"
        GridViewTextBoxColumn43.FormatString = ""
        GridViewTextBoxColumn43.HeaderText = "وزن دوم"
        GridViewTextBoxColumn43.Name = "SecondWeight"
        GridViewTextBoxColumn43.Width = 93
        GridViewTextBoxColumn2.EnableExpressionEditor = False
        GridViewTextBoxColumn2.FieldName = "SecondWeightDate"
        GridViewTextBoxColumn2.FormatString = ""
        GridViewTextBoxColumn2.HeaderText = "تاریخ توزین دوم"
        GridViewTextBoxColumn2.Name = "SecondWeightDate"
        GridViewTextBoxColumn2.Width = 161
        GridViewTextBoxColumn3.EnableExpressionEditor = False
        GridViewTextBoxColumn3.FieldName = "SecondWeightTime"
        GridViewTextBoxColumn3.FormatString = ""
        GridViewTextBoxColumn3.HeaderText = "ساعت توزین دوم"
        GridViewTextBoxColumn3.Name = "SecondWeightTime"
        GridViewTextBoxColumn3.Width = 163
        GridViewTextBoxColumn4.EnableExpressionEditor = False
        GridViewTextBoxColumn4.FieldName = "IDWare"
        GridViewTextBoxColumn4.HeaderText = "کد کالا"
        GridViewTextBoxColumn4.IsVisible = False
        GridViewTextBoxColumn4.Name = "IDWare"
        GridViewTextBoxColumn4.Width = 86
        GridViewTextBoxColumn5.EnableExpressionEditor = False
        GridViewTextBoxColumn5.FieldName = "WareName"
        GridViewTextBoxColumn5.HeaderText = "نام کالا"
        GridViewTextBoxColumn5.Name = "WareName"
        GridViewTextBoxColumn5.Width = 188
        GridViewTextBoxColumn6.EnableExpressionEditor = False
        GridViewTextBoxColumn6.FieldName = "IDSeller"
        GridViewTextBoxColumn6.HeaderText = "کد فروشنده"
        GridViewTextBoxColumn6.IsVisible = False
        GridViewTextBoxColumn6.Name = "IDSeller"
        GridViewTextBoxColumn6.Width = 121
        GridViewTextBoxColumn7.EnableExpressionEditor = False
        GridViewTextBoxColumn7.FieldName = "SellerName"
        GridViewTextBoxColumn7.HeaderText = "فروشنده"
        GridViewTextBoxColumn7.Name = "SellerName"
        GridViewTextBoxColumn7.Width = 197
        GridViewTextBoxColumn8.EnableExpressionEditor = False
        GridViewTextBoxColumn8.FieldName = "IDBuyer"
        GridViewTextBoxColumn8.HeaderText = "کد خریدار"
        GridViewTextBoxColumn8.IsVisible = False
        GridViewTextBoxColumn8.Name = "IDBuyer"
        GridViewTextBoxColumn8.Width = 99
        GridViewTextBoxColumn9.EnableExpressionEditor = False
        GridViewTextBoxColumn9.FieldName = "BuyerName"
        GridViewTextBoxColumn9.HeaderText = "خریدار"
        GridViewTextBoxColumn9.Name = "BuyerName"
        GridViewTextBoxColumn9.Width = 204
        GridViewTextBoxColumn10.EnableExpressionEditor = False
        GridViewTextBoxColumn10.FieldName = "IDDriver"
        GridViewTextBoxColumn10.HeaderText = "کد راننده"
        GridViewTextBoxColumn10.IsVisible = False
        GridViewTextBoxColumn10.Name = "IDDriver"
        GridViewTextBoxColumn10.Width = 101
        GridViewTextBoxColumn11.EnableExpressionEditor = False
        GridViewTextBoxColumn11.FieldName = "DriverName"
        GridViewTextBoxColumn11.HeaderText = "راننده"
        GridViewTextBoxColumn11.Name = "DriverName"
        GridViewTextBoxColumn11.Width = 241
        GridViewTextBoxColumn12.EnableExpressionEditor = False
        GridViewTextBoxColumn12.FieldName = "IDTruckType"
        GridViewTextBoxColumn12.HeaderText = "کد خودرو"
        GridViewTextBoxColumn12.IsVisible = False
        GridViewTextBoxColumn12.Name = "IDTruckType"
        GridViewTextBoxColumn12.Width = 90
        GridViewTextBoxColumn13.EnableExpressionEditor = False
        GridViewTextBoxColumn13.FieldName = "TruckName"
        GridViewTextBoxColumn13.HeaderText = "نام خودرو"
        GridViewTextBoxColumn13.Name = "TruckName"
        GridViewTextBoxColumn13.Width = 224
        GridViewTextBoxColumn14.EnableExpressionEditor = False
        GridViewTextBoxColumn14.FieldName = "IDOrigin"
        GridViewTextBoxColumn14.HeaderText = "کد مبدا"
        GridViewTextBoxColumn14.IsVisible = False
        GridViewTextBoxColumn14.Name = "IDOrigin"
        GridViewTextBoxColumn14.Width = 89
        GridViewTextBoxColumn15.EnableExpressionEditor = False
        GridViewTextBoxColumn15.FieldName = "OriginName"
        GridViewTextBoxColumn15.HeaderText = "مبدا"
        GridViewTextBoxColumn15.Name = "OriginName"
        GridViewTextBoxColumn15.Width = 212
        GridViewTextBoxColumn16.EnableExpressionEditor = False
        GridViewTextBoxColumn16.FieldName = "IDDestination"
        GridViewTextBoxColumn16.HeaderText = "کد مقصد"
        GridViewTextBoxColumn16.IsVisible = False
        GridViewTextBoxColumn16.Name = "IDDestination"
        GridViewTextBoxColumn16.Width = 88
        GridViewTextBoxColumn17.EnableExpressionEditor = False
        GridViewTextBoxColumn17.FieldName = "DestinationName"
        GridViewTextBoxColumn17.HeaderText = "مقصد"
        GridViewTextBoxColumn17.Name = "DestinationName"
        GridViewTextBoxColumn17.Width = 220
        GridViewTextBoxColumn18.EnableExpressionEditor = False
        GridViewTextBoxColumn18.FieldName = "OriginReceiptDate"
        GridViewTextBoxColumn18.HeaderText = "تاریخ قبض مبدا"
        GridViewTextBoxColumn18.Name = "OriginReceiptDate"
        GridViewTextBoxColumn18.Width = 155
        GridViewTextBoxColumn19.EnableExpressionEditor = False
        GridViewTextBoxColumn19.FieldName = "OriginReceiptNumber"
        GridViewTextBoxColumn19.HeaderText = "شماره قبض مبدا"
        GridViewTextBoxColumn19.Name = "OriginReceiptNumber"
        GridViewTextBoxColumn19.Width = 145
        GridViewTextBoxColumn20.EnableExpressionEditor = False
        GridViewTextBoxColumn20.FieldName = "OriginReceiptWeight"
        GridViewTextBoxColumn20.HeaderText = "وزن مبدا"
        GridViewTextBoxColumn20.Name = "OriginReceiptWeight"
        GridViewTextBoxColumn20.Width = 171
        GridViewTextBoxColumn22.EnableExpressionEditor = False
        GridViewTextBoxColumn22.FieldName = "WarePrice"
        GridViewTextBoxColumn22.HeaderText = "قیمت کالا"
        GridViewTextBoxColumn22.Name = "WarePrice"
        GridViewTextBoxColumn22.Width = 136
        GridViewTextBoxColumn23.EnableExpressionEditor = False
        GridViewTextBoxColumn23.FieldName = "WeightDrop"
        GridViewTextBoxColumn23.HeaderText = "افت وزن"
        GridViewTextBoxColumn23.Name = "WeightDrop"
        GridViewTextBoxColumn23.Width = 154
        GridViewTextBoxColumn24.EnableExpressionEditor = False
        GridViewTextBoxColumn24.FieldName = "WeightDropPercent"
        GridViewTextBoxColumn24.HeaderText = "درصد افت وزن"
        GridViewTextBoxColumn24.IsVisible = False
        GridViewTextBoxColumn24.Name = "WeightDropPercent"
        GridViewTextBoxColumn24.Width = 158
        GridViewTextBoxColumn25.EnableExpressionEditor = False
        GridViewTextBoxColumn25.FieldName = "Tax"
        GridViewTextBoxColumn25.HeaderText = "مالیات"
        GridViewTextBoxColumn25.Name = "Tax"
        GridViewTextBoxColumn25.Width = 136
        GridViewTextBoxColumn26.EnableExpressionEditor = False
        GridViewTextBoxColumn26.FieldName = "TaxPercent"
        GridViewTextBoxColumn26.HeaderText = "درصد مالیات"
        GridViewTextBoxColumn26.Name = "TaxPercent"
        GridViewTextBoxColumn26.Width = 151
        GridViewTextBoxColumn27.EnableExpressionEditor = False
        GridViewTextBoxColumn27.FieldName = "Discount"
        GridViewTextBoxColumn27.HeaderText = "تخفیف"
        GridViewTextBoxColumn27.Name = "Discount"
        GridViewTextBoxColumn27.Width = 168
        GridViewTextBoxColumn28.EnableExpressionEditor = False
        GridViewTextBoxColumn28.FieldName = "DiscountPercent"
        GridViewTextBoxColumn28.HeaderText = "درصد تخفیف"
        GridViewTextBoxColumn28.Name = "DiscountPercent"
        GridViewTextBoxColumn28.Width = 165
        GridViewTextBoxColumn29.EnableExpressionEditor = False
        GridViewTextBoxColumn29.FieldName = "FirstWeightTariff"
        GridViewTextBoxColumn29.HeaderText = "تعرفه توزین اول"
        GridViewTextBoxColumn29.Name = "FirstWeightTariff"
        GridViewTextBoxColumn29.Width = 173
        GridViewImageColumn3.EnableExpressionEditor = False
        GridViewImageColumn3.FieldName = "FirstWeightImage"
        GridViewImageColumn3.HeaderText = "عکس توزین اول"
        GridViewImageColumn3.Name = "FirstWeightImage"
        GridViewImageColumn3.Width = 170
        GridViewTextBoxColumn32.EnableExpressionEditor = False
        GridViewTextBoxColumn32.FieldName = "SecondWeightTariff"
        GridViewTextBoxColumn32.HeaderText = "تعرفه توزین دوم"
        GridViewTextBoxColumn32.Name = "SecondWeightTariff"
        GridViewTextBoxColumn32.Width = 177
        GridViewImageColumn4.EnableExpressionEditor = False
        GridViewImageColumn4.FieldName = "SecondWieghtImage"
        GridViewImageColumn4.HeaderText = "عکس توزین دوم"
        GridViewImageColumn4.Name = "SecondWieghtImage"
        GridViewImageColumn4.Width = 181
        GridViewTextBoxColumn33.EnableExpressionEditor = False
        GridViewTextBoxColumn33.FieldName = "NetWeight"
        GridViewTextBoxColumn33.HeaderText = "وزن خالص"
        GridViewTextBoxColumn33.Name = "NetWeight"
        GridViewTextBoxColumn33.Width = 145
        GridViewTextBoxColumn34.EnableExpressionEditor = False
        GridViewTextBoxColumn34.FieldName = "OperateTypeCode"
        GridViewTextBoxColumn34.HeaderText = "کد وارده/صادره"
        GridViewTextBoxColumn34.IsVisible = False
        GridViewTextBoxColumn34.Name = "OperateTypeCode"
        GridViewTextBoxColumn34.Width = 135
        GridViewTextBoxColumn35.EnableExpressionEditor = False
        GridViewTextBoxColumn35.FieldName = "OperateTypeName"
        GridViewTextBoxColumn35.HeaderText = "وارده/صادره"
        GridViewTextBoxColumn35.Name = "OperateTypeName"
        GridViewTextBoxColumn35.Width = 137
        GridViewTextBoxColumn36.EnableExpressionEditor = False
        GridViewTextBoxColumn36.FieldName = "ReceiptRemark"
        GridViewTextBoxColumn36.HeaderText = "توضیحات"
        GridViewTextBoxColumn36.Name = "ReceiptRemark"
        GridViewTextBoxColumn36.Width = 508
        GridViewTextBoxColumn37.EnableExpressionEditor = False
        GridViewTextBoxColumn37.FieldName = "ReceiptStatusCode"
        GridViewTextBoxColumn37.HeaderText = "کد وضعیت قبض"
        GridViewTextBoxColumn37.Name = "ReceiptStatusCode"
        GridViewTextBoxColumn37.Width = 159
        GridViewTextBoxColumn44.EnableExpressionEditor = False
        GridViewTextBoxColumn44.FieldName = "ReceiptStatusName"
        GridViewTextBoxColumn44.HeaderText = "وضعیت قبض"
        GridViewTextBoxColumn44.Name = "ReceiptStatusName"
        GridViewTextBoxColumn44.Width = 132
        GridViewTextBoxColumn45.EnableExpressionEditor = False
        GridViewTextBoxColumn45.FieldName = "IDUser"
        GridViewTextBoxColumn45.HeaderText = "کد کاربر"
        GridViewTextBoxColumn45.Name = "IDUser"
        GridViewTextBoxColumn45.Width = 135
        GridViewTextBoxColumn46.EnableExpressionEditor = False
        GridViewTextBoxColumn46.FieldName = "UserName"
        GridViewTextBoxColumn46.HeaderText = "نام کاربر"
        GridViewTextBoxColumn46.Name = "UserName"
        GridViewTextBoxColumn46.Width = 198
        Me.RGVReceipt.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewTextBoxColumn1, GridViewTextBoxColumn21, GridViewTextBoxColumn31, GridViewTextBoxColumn38, GridViewTextBoxColumn39, GridViewTextBoxColumn40, GridViewTextBoxColumn41, GridViewTextBoxColumn42, GridViewTextBoxColumn43, GridViewTextBoxColumn2, GridViewTextBoxColumn3, GridViewTextBoxColumn4, GridViewTextBoxColumn5, GridViewTextBoxColumn6, GridViewTextBoxColumn7, GridViewTextBoxColumn8, GridViewTextBoxColumn9, GridViewTextBoxColumn10, GridViewTextBoxColumn11, GridViewTextBoxColumn12, GridViewTextBoxColumn13, GridViewTextBoxColumn14, GridViewTextBoxColumn15, GridViewTextBoxColumn16, GridViewTextBoxColumn17, GridViewTextBoxColumn18, GridViewTextBoxColumn19, GridViewTextBoxColumn20, GridViewTextBoxColumn22, GridViewTextBoxColumn23, GridViewTextBoxColumn24, GridViewTextBoxColumn25, GridViewTextBoxColumn26, GridViewTextBoxColumn27, GridViewTextBoxColumn28, GridViewTextBoxColumn29, GridViewImageColumn3, GridViewTextBoxColumn32, GridViewImageColumn4, GridViewTextBoxColumn33, GridViewTextBoxColumn34, GridViewTextBoxColumn35, GridViewTextBoxColumn36, GridViewTextBoxColumn37, GridViewTextBoxColumn44, GridViewTextBoxColumn45, GridViewTextBoxColumn46})
        Me.RGVReceipt.MasterTemplate.DataSource = Me.BSReceipt
        Me.RGVReceipt.MasterTemplate.EnableFiltering = True
        Me.RGVReceipt.Name = "RGVReceipt"
        Me.RGVReceipt.ReadOnly = True
        Me.RGVReceipt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.RGVReceipt, 9)
        Me.RGVReceipt.ShowGroupPanel = False
        Me.RGVReceipt.Size = New System.Drawing.Size(1119, 621)
        Me.RGVReceipt.TabIndex = 64
        Me.RGVReceipt.Text = "RadGridView2"
        '
        'UCFirstWeightingList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "UCFirstWeightingList"
        Me.Size = New System.Drawing.Size(1125, 694)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.RGVReceipt.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RGVReceipt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSReceipt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BTXExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RGVReceipt As Telerik.WinControls.UI.RadGridView
    Friend WithEvents BSReceipt As System.Windows.Forms.BindingSource

End Class
