<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCWare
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCWare))
        Dim GridViewTextBoxColumn1 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn2 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn3 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn4 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn5 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn6 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Me.BSWare = New System.Windows.Forms.BindingSource(Me.components)
        Me.ErrorMessage = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BTXNew = New DevComponents.DotNetBar.ButtonX()
        Me.RGVWare = New Telerik.WinControls.UI.RadGridView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BTXExit = New DevComponents.DotNetBar.ButtonX()
        Me.BTXCancel = New DevComponents.DotNetBar.ButtonX()
        Me.BTXSave = New DevComponents.DotNetBar.ButtonX()
        Me.BTXDelete = New DevComponents.DotNetBar.ButtonX()
        Me.BTXEdit = New DevComponents.DotNetBar.ButtonX()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TXBName = New System.Windows.Forms.TextBox()
        Me.TXBPrice = New System.Windows.Forms.TextBox()
        Me.CBXUnit = New System.Windows.Forms.ComboBox()
        Me.TXBRemark = New System.Windows.Forms.TextBox()
        CType(Me.BSWare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.RGVWare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RGVWare.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BSWare
        '
        Me.BSWare.DataSource = GetType(BelneNix.Tbl_Ware)
        '
        'ErrorMessage
        '
        Me.ErrorMessage.ContainerControl = Me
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
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 10, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXNew, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RGVWare, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 10, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 10, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 10, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXExit, 18, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXCancel, 16, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXSave, 14, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXDelete, 12, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXEdit, 10, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 16, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBName, 12, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBPrice, 12, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXUnit, 12, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBRemark, 12, 5)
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
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1059, 747)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label2
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label2, 2)
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(438, 151)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(3)
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(98, 68)
        Me.Label2.TabIndex = 63
        Me.Label2.Text = "نام کالا :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BTXNew
        '
        Me.BTXNew.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXNew.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.TableLayoutPanel1.SetColumnSpan(Me.BTXNew, 2)
        Me.BTXNew.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXNew.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXNew.Image = CType(resources.GetObject("BTXNew.Image"), System.Drawing.Image)
        Me.BTXNew.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXNew.Location = New System.Drawing.Point(542, 2)
        Me.BTXNew.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXNew.Name = "BTXNew"
        Me.BTXNew.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXNew.Size = New System.Drawing.Size(98, 70)
        Me.BTXNew.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.BTXNew.TabIndex = 6
        Me.BTXNew.Text = "جدید"
        '
        'RGVWare
        '
        Me.RGVWare.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel1.SetColumnSpan(Me.RGVWare, 10)
        Me.RGVWare.Cursor = System.Windows.Forms.Cursors.Default
        Me.RGVWare.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RGVWare.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold)
        Me.RGVWare.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RGVWare.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RGVWare.Location = New System.Drawing.Point(542, 76)
        Me.RGVWare.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        '
        '
        '
        Me.RGVWare.MasterTemplate.AllowAddNewRow = False
        GridViewTextBoxColumn1.DataType = GetType(Integer)
        GridViewTextBoxColumn1.EnableExpressionEditor = False
        GridViewTextBoxColumn1.FieldName = "ID"
        GridViewTextBoxColumn1.FormatString = ""
        GridViewTextBoxColumn1.HeaderText = "کد"
        GridViewTextBoxColumn1.Name = "ID"
        GridViewTextBoxColumn1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn1.Width = 89
        GridViewTextBoxColumn2.EnableExpressionEditor = False
        GridViewTextBoxColumn2.FieldName = "WareName"
        GridViewTextBoxColumn2.FormatString = ""
        GridViewTextBoxColumn2.HeaderText = "نام کالا"
        GridViewTextBoxColumn2.Name = "WareName"
        GridViewTextBoxColumn2.Width = 275
        GridViewTextBoxColumn3.DataType = GetType(System.Nullable(Of Long))
        GridViewTextBoxColumn3.EnableExpressionEditor = False
        GridViewTextBoxColumn3.FieldName = "WarePrice"
        GridViewTextBoxColumn3.FormatString = ""
        GridViewTextBoxColumn3.HeaderText = "قیمت کالا"
        GridViewTextBoxColumn3.Name = "WarePrice"
        GridViewTextBoxColumn3.Width = 163
        GridViewTextBoxColumn4.EnableExpressionEditor = False
        GridViewTextBoxColumn4.FieldName = "WareUnit"
        GridViewTextBoxColumn4.FormatString = ""
        GridViewTextBoxColumn4.HeaderText = "واحد کالا"
        GridViewTextBoxColumn4.Name = "WareUnit"
        GridViewTextBoxColumn4.Width = 142
        GridViewTextBoxColumn5.EnableExpressionEditor = False
        GridViewTextBoxColumn5.FieldName = "WareRemark"
        GridViewTextBoxColumn5.FormatString = ""
        GridViewTextBoxColumn5.HeaderText = "توضیحات کالا"
        GridViewTextBoxColumn5.Name = "WareRemark"
        GridViewTextBoxColumn5.Width = 315
        GridViewTextBoxColumn6.DataType = GetType(System.Collections.Generic.ICollection(Of BelneNix.Tbl_ReceiptData))
        GridViewTextBoxColumn6.EnableExpressionEditor = False
        GridViewTextBoxColumn6.FieldName = "Tbl_ReceiptData"
        GridViewTextBoxColumn6.FormatString = ""
        GridViewTextBoxColumn6.HeaderText = "Tbl_ReceiptData"
        GridViewTextBoxColumn6.IsAutoGenerated = True
        GridViewTextBoxColumn6.Name = "Tbl_ReceiptData"
        Me.RGVWare.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewTextBoxColumn1, GridViewTextBoxColumn2, GridViewTextBoxColumn3, GridViewTextBoxColumn4, GridViewTextBoxColumn5, GridViewTextBoxColumn6})
        Me.RGVWare.MasterTemplate.DataSource = Me.BSWare
        Me.RGVWare.MasterTemplate.EnableFiltering = True
        Me.RGVWare.Name = "RGVWare"
        Me.RGVWare.ReadOnly = True
        Me.RGVWare.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.RGVWare, 9)
        Me.RGVWare.ShowGroupPanel = False
        Me.RGVWare.Size = New System.Drawing.Size(514, 669)
        Me.RGVWare.TabIndex = 12
        Me.RGVWare.TabStop = False
        Me.RGVWare.Text = "RadGridView2"
        '
        'Label3
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label3, 2)
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(438, 225)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3)
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New System.Windows.Forms.Padding(3)
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(98, 68)
        Me.Label3.TabIndex = 64
        Me.Label3.Text = "قیمت  :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label4, 2)
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(438, 299)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3)
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New System.Windows.Forms.Padding(3)
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(98, 68)
        Me.Label4.TabIndex = 65
        Me.Label4.Text = "واحد  :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label5, 2)
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(438, 373)
        Me.Label5.Margin = New System.Windows.Forms.Padding(3)
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New System.Windows.Forms.Padding(3)
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(98, 68)
        Me.Label5.TabIndex = 66
        Me.Label5.Text = "توضیحات  :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label1, 5)
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("B Mitra", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(802, 3)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(3)
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(254, 68)
        Me.Label1.TabIndex = 72
        Me.Label1.Text = "ثبت کالا"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.BTXExit.Size = New System.Drawing.Size(117, 70)
        Me.BTXExit.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.BTXExit.TabIndex = 11
        Me.BTXExit.Text = "بازگشت"
        '
        'BTXCancel
        '
        Me.BTXCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXCancel.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.TableLayoutPanel1.SetColumnSpan(Me.BTXCancel, 2)
        Me.BTXCancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXCancel.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXCancel.Image = CType(resources.GetObject("BTXCancel.Image"), System.Drawing.Image)
        Me.BTXCancel.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXCancel.Location = New System.Drawing.Point(126, 2)
        Me.BTXCancel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXCancel.Name = "BTXCancel"
        Me.BTXCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXCancel.Size = New System.Drawing.Size(98, 70)
        Me.BTXCancel.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.BTXCancel.TabIndex = 10
        Me.BTXCancel.Text = "انصراف"
        '
        'BTXSave
        '
        Me.BTXSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXSave.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.TableLayoutPanel1.SetColumnSpan(Me.BTXSave, 2)
        Me.BTXSave.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXSave.Enabled = False
        Me.BTXSave.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXSave.Image = CType(resources.GetObject("BTXSave.Image"), System.Drawing.Image)
        Me.BTXSave.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXSave.Location = New System.Drawing.Point(230, 2)
        Me.BTXSave.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXSave.Name = "BTXSave"
        Me.BTXSave.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXSave.Size = New System.Drawing.Size(98, 70)
        Me.BTXSave.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.BTXSave.TabIndex = 9
        Me.BTXSave.Text = "ثبت"
        '
        'BTXDelete
        '
        Me.BTXDelete.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXDelete.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.TableLayoutPanel1.SetColumnSpan(Me.BTXDelete, 2)
        Me.BTXDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXDelete.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXDelete.Image = CType(resources.GetObject("BTXDelete.Image"), System.Drawing.Image)
        Me.BTXDelete.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXDelete.Location = New System.Drawing.Point(334, 2)
        Me.BTXDelete.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXDelete.Name = "BTXDelete"
        Me.BTXDelete.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXDelete.Size = New System.Drawing.Size(98, 70)
        Me.BTXDelete.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.BTXDelete.TabIndex = 8
        Me.BTXDelete.Text = "حذف"
        '
        'BTXEdit
        '
        Me.BTXEdit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXEdit.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.TableLayoutPanel1.SetColumnSpan(Me.BTXEdit, 2)
        Me.BTXEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXEdit.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXEdit.Image = CType(resources.GetObject("BTXEdit.Image"), System.Drawing.Image)
        Me.BTXEdit.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXEdit.Location = New System.Drawing.Point(438, 2)
        Me.BTXEdit.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXEdit.Name = "BTXEdit"
        Me.BTXEdit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXEdit.Size = New System.Drawing.Size(98, 70)
        Me.BTXEdit.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.BTXEdit.TabIndex = 7
        Me.BTXEdit.Text = "ویرایش"
        '
        'Label6
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label6, 2)
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(126, 222)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(98, 74)
        Me.Label6.TabIndex = 71
        Me.Label6.Text = "ریال"
        '
        'TXBName
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBName, 7)
        Me.TXBName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBName.Enabled = False
        Me.TXBName.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBName.Location = New System.Drawing.Point(74, 150)
        Me.TXBName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBName.MaxLength = 50
        Me.TXBName.Name = "TXBName"
        Me.TXBName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBName.Size = New System.Drawing.Size(358, 43)
        Me.TXBName.TabIndex = 67
        '
        'TXBPrice
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBPrice, 4)
        Me.TXBPrice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBPrice.Enabled = False
        Me.TXBPrice.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBPrice.Location = New System.Drawing.Point(230, 224)
        Me.TXBPrice.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBPrice.MaxLength = 10
        Me.TXBPrice.Name = "TXBPrice"
        Me.TXBPrice.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBPrice.Size = New System.Drawing.Size(202, 43)
        Me.TXBPrice.TabIndex = 68
        Me.TXBPrice.Text = "0"
        '
        'CBXUnit
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXUnit, 4)
        Me.CBXUnit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXUnit.Enabled = False
        Me.CBXUnit.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXUnit.FormattingEnabled = True
        Me.CBXUnit.Items.AddRange(New Object() {"کیلوگرم", "عدد", "متر", "لیتر", "متر مکعب"})
        Me.CBXUnit.Location = New System.Drawing.Point(230, 298)
        Me.CBXUnit.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXUnit.MaxLength = 50
        Me.CBXUnit.Name = "CBXUnit"
        Me.CBXUnit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXUnit.Size = New System.Drawing.Size(202, 43)
        Me.CBXUnit.TabIndex = 69
        Me.CBXUnit.Text = "کیلوگرم"
        '
        'TXBRemark
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBRemark, 7)
        Me.TXBRemark.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBRemark.Enabled = False
        Me.TXBRemark.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBRemark.Location = New System.Drawing.Point(74, 372)
        Me.TXBRemark.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBRemark.MaxLength = 150
        Me.TXBRemark.Name = "TXBRemark"
        Me.TXBRemark.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBRemark.Size = New System.Drawing.Size(358, 43)
        Me.TXBRemark.TabIndex = 70
        '
        'UCWare
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.MinimumSize = New System.Drawing.Size(700, 0)
        Me.Name = "UCWare"
        Me.Size = New System.Drawing.Size(1059, 747)
        CType(Me.BSWare, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorMessage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.RGVWare.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RGVWare, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BSWare As System.Windows.Forms.BindingSource
    Friend WithEvents ErrorMessage As System.Windows.Forms.ErrorProvider
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BTXExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXCancel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXDelete As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXEdit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXNew As DevComponents.DotNetBar.ButtonX
    Friend WithEvents RGVWare As Telerik.WinControls.UI.RadGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TXBRemark As System.Windows.Forms.TextBox
    Friend WithEvents TXBName As System.Windows.Forms.TextBox
    Friend WithEvents CBXUnit As System.Windows.Forms.ComboBox
    Friend WithEvents TXBPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
