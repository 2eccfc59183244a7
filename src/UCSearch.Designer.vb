<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCSearch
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.BTXExit = New DevComponents.DotNetBar.ButtonX()
        Me.BTXSave = New DevComponents.DotNetBar.ButtonX()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RGVReceipt = New Telerik.WinControls.UI.RadGridView()
        Me.BSReceipt = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.RGVReceipt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RGVReceipt.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSReceipt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 10
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.BTXExit, 9, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXSave, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RGVReceipt, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1125, 694)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'BTXExit
        '
        Me.BTXExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BTXExit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXExit.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXExit.Location = New System.Drawing.Point(3, 2)
        Me.BTXExit.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXExit.Name = "BTXExit"
        Me.BTXExit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXExit.Size = New System.Drawing.Size(106, 66)
        Me.BTXExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXExit.TabIndex = 13
        Me.BTXExit.Text = "بازگشت"
        '
        'BTXSave
        '
        Me.BTXSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXSave.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BTXSave.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXSave.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXSave.Location = New System.Drawing.Point(120, 2)
        Me.BTXSave.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXSave.Name = "BTXSave"
        Me.BTXSave.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXSave.Size = New System.Drawing.Size(106, 66)
        Me.BTXSave.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXSave.TabIndex = 14
        Me.BTXSave.Text = "انتخاب"
        '
        'Label1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label1, 4)
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("B Mitra", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(677, 3)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(3)
        Me.Label1.Size = New System.Drawing.Size(445, 64)
        Me.Label1.TabIndex = 49
        Me.Label1.Text = "جستجوی قبض"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RGVReceipt
        '
        Me.RGVReceipt.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel1.SetColumnSpan(Me.RGVReceipt, 10)
        Me.RGVReceipt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RGVReceipt.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold)
        Me.RGVReceipt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RGVReceipt.Location = New System.Drawing.Point(3, 72)
        Me.RGVReceipt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RGVReceipt.MasterTemplate.AllowAddNewRow = False
        GridViewTextBoxColumn1.FieldName = "ID"
        GridViewTextBoxColumn1.HeaderText = "سریال"
        GridViewTextBoxColumn1.IsVisible = False
        GridViewTextBoxColumn1.Name = "ID"
        GridViewTextBoxColumn1.Width = 80
        GridViewTextBoxColumn2.FieldName = "ReceiptNumber"
        GridViewTextBoxColumn2.HeaderText = "شماره قبض"
        GridViewTextBoxColumn2.Name = "ReceiptNumber"
        GridViewTextBoxColumn2.Width = 110
        GridViewTextBoxColumn3.FieldName = "ReceiptDate"
        GridViewTextBoxColumn3.HeaderText = "تاریخ"
        GridViewTextBoxColumn3.Name = "ReceiptDate"
        GridViewTextBoxColumn3.Width = 107
        GridViewTextBoxColumn4.FieldName = "LPNumber"
        GridViewTextBoxColumn4.HeaderText = "شماره پلاک"
        GridViewTextBoxColumn4.Name = "LPNumber"
        GridViewTextBoxColumn4.Width = 148
        GridViewTextBoxColumn5.FieldName = "UniqeCode"
        GridViewTextBoxColumn5.HeaderText = "کد انحصاری"
        GridViewTextBoxColumn5.Name = "UniqeCode"
        GridViewTextBoxColumn5.Width = 140
        GridViewTextBoxColumn6.FieldName = "WareName"
        GridViewTextBoxColumn6.HeaderText = "نام کالا"
        GridViewTextBoxColumn6.Name = "WareName"
        GridViewTextBoxColumn6.Width = 188
        GridViewTextBoxColumn7.FieldName = "SellerName"
        GridViewTextBoxColumn7.HeaderText = "فروشنده"
        GridViewTextBoxColumn7.Name = "SellerName"
        GridViewTextBoxColumn7.Width = 197
        GridViewTextBoxColumn8.FieldName = "BuyerName"
        GridViewTextBoxColumn8.HeaderText = "خریدار"
        GridViewTextBoxColumn8.Name = "BuyerName"
        GridViewTextBoxColumn8.Width = 204
        GridViewTextBoxColumn9.FieldName = "DriverName"
        GridViewTextBoxColumn9.HeaderText = "راننده"
        GridViewTextBoxColumn9.Name = "DriverName"
        GridViewTextBoxColumn9.Width = 241
        GridViewTextBoxColumn10.FieldName = "FirstWeight"
        GridViewTextBoxColumn10.HeaderText = "وزن اول"
        GridViewTextBoxColumn10.Name = "FirstWeight"
        GridViewTextBoxColumn10.Width = 92
        GridViewTextBoxColumn11.FieldName = "SecondWeight"
        GridViewTextBoxColumn11.HeaderText = "وزن دوم"
        GridViewTextBoxColumn11.Name = "SecondWeight"
        GridViewTextBoxColumn11.Width = 93
        GridViewTextBoxColumn12.FieldName = "NetWeight"
        GridViewTextBoxColumn12.HeaderText = "وزن خالص"
        GridViewTextBoxColumn12.Name = "NetWeight"
        GridViewTextBoxColumn12.Width = 145
        GridViewTextBoxColumn13.FieldName = "ReceiptStatusName"
        GridViewTextBoxColumn13.HeaderText = "وضعیت قبض"
        GridViewTextBoxColumn13.Name = "ReceiptStatusName"
        GridViewTextBoxColumn13.Width = 132
        Me.RGVReceipt.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewTextBoxColumn1, GridViewTextBoxColumn2, GridViewTextBoxColumn3, GridViewTextBoxColumn4, GridViewTextBoxColumn5, GridViewTextBoxColumn6, GridViewTextBoxColumn7, GridViewTextBoxColumn8, GridViewTextBoxColumn9, GridViewTextBoxColumn10, GridViewTextBoxColumn11, GridViewTextBoxColumn12, GridViewTextBoxColumn13})
        Me.RGVReceipt.MasterTemplate.DataSource = Me.BSReceipt
        Me.RGVReceipt.MasterTemplate.EnableFiltering = True
        Me.RGVReceipt.Name = "RGVReceipt"
        Me.RGVReceipt.ReadOnly = True
        Me.RGVReceipt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RGVReceipt.ShowGroupPanel = False
        Me.RGVReceipt.Size = New System.Drawing.Size(1119, 620)
        Me.RGVReceipt.TabIndex = 64
        '
        'UCSearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "UCSearch"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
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
