<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCFastReceipt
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
        Dim GridViewTextBoxColumn14 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn15 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn16 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn17 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn18 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn19 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn20 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCFastReceipt))
        Me.TXBFirstTime = New System.Windows.Forms.MaskedTextBox()
        Me.TXBFirstDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TXBFirstWeight = New System.Windows.Forms.TextBox()
        Me.CBXDestination = New System.Windows.Forms.ComboBox()
        Me.BSDestination = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CBXOrigin = New System.Windows.Forms.ComboBox()
        Me.BSOrigin = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CBXTruckType = New System.Windows.Forms.ComboBox()
        Me.BSTruckType = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CBXSeller = New System.Windows.Forms.ComboBox()
        Me.BSSeller = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CBXBuyer = New System.Windows.Forms.ComboBox()
        Me.BSBuyer = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CBXDriver = New System.Windows.Forms.ComboBox()
        Me.BSDriver = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CBXLpLetter = New System.Windows.Forms.ComboBox()
        Me.CBXWare = New System.Windows.Forms.ComboBox()
        Me.BSWare = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TXBUniqeCode = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TXBLpNumber3 = New System.Windows.Forms.TextBox()
        Me.TXBLpnumber2Right = New System.Windows.Forms.TextBox()
        Me.TXBLpNumber2left = New System.Windows.Forms.TextBox()
        Me.BTXCancel = New DevComponents.DotNetBar.ButtonX()
        Me.BTXExit = New DevComponents.DotNetBar.ButtonX()
        Me.BTXSave = New DevComponents.DotNetBar.ButtonX()
        Me.BTXNew = New DevComponents.DotNetBar.ButtonX()
        Me.BTXEdit = New DevComponents.DotNetBar.ButtonX()
        Me.BTXDelete = New DevComponents.DotNetBar.ButtonX()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RGVWare = New Telerik.WinControls.UI.RadGridView()
        Me.BSFastReceipt = New System.Windows.Forms.BindingSource(Me.components)
        Me.ErrorMessage = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.BTXReadWeight = New DevComponents.DotNetBar.ButtonX()
        CType(Me.BSDestination, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSOrigin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSTruckType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSSeller, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSBuyer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSDriver, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSWare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RGVWare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RGVWare.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSFastReceipt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TXBFirstTime
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBFirstTime, 3)
        Me.TXBFirstTime.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBFirstTime.Enabled = False
        Me.TXBFirstTime.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold)
        Me.TXBFirstTime.Location = New System.Drawing.Point(3, 451)
        Me.TXBFirstTime.Mask = "##:##:##"
        Me.TXBFirstTime.Name = "TXBFirstTime"
        Me.TXBFirstTime.ReadOnly = True
        Me.TableLayoutPanel1.SetRowSpan(Me.TXBFirstTime, 2)
        Me.TXBFirstTime.Size = New System.Drawing.Size(179, 43)
        Me.TXBFirstTime.TabIndex = 20
        Me.TXBFirstTime.TabStop = False
        Me.TXBFirstTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXBFirstDate
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBFirstDate, 3)
        Me.TXBFirstDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBFirstDate.Enabled = False
        Me.TXBFirstDate.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold)
        Me.TXBFirstDate.Location = New System.Drawing.Point(188, 451)
        Me.TXBFirstDate.Mask = "####/##/##"
        Me.TXBFirstDate.Name = "TXBFirstDate"
        Me.TXBFirstDate.ReadOnly = True
        Me.TableLayoutPanel1.SetRowSpan(Me.TXBFirstDate, 2)
        Me.TXBFirstDate.Size = New System.Drawing.Size(162, 43)
        Me.TXBFirstDate.TabIndex = 19
        Me.TXBFirstDate.TabStop = False
        Me.TXBFirstDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label13, 3)
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("B Mitra", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label13.Location = New System.Drawing.Point(188, 420)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label13.Size = New System.Drawing.Size(162, 28)
        Me.Label13.TabIndex = 74
        Me.Label13.Text = "تاریخ توزین اول"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label12, 3)
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("B Mitra", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label12.Location = New System.Drawing.Point(3, 420)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label12.Size = New System.Drawing.Size(179, 28)
        Me.Label12.TabIndex = 74
        Me.Label12.Text = "ساعت توزین اول"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label11, 4)
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("B Mitra", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label11.Location = New System.Drawing.Point(356, 420)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label11.Size = New System.Drawing.Size(218, 28)
        Me.Label11.TabIndex = 74
        Me.Label11.Text = "توزین اول"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXBFirstWeight
        '
        Me.TXBFirstWeight.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBFirstWeight, 4)
        Me.TXBFirstWeight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBFirstWeight.Enabled = False
        Me.TXBFirstWeight.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBFirstWeight.Location = New System.Drawing.Point(356, 450)
        Me.TXBFirstWeight.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBFirstWeight.MaxLength = 25
        Me.TXBFirstWeight.Name = "TXBFirstWeight"
        Me.TXBFirstWeight.ReadOnly = True
        Me.TXBFirstWeight.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.TXBFirstWeight, 2)
        Me.TXBFirstWeight.Size = New System.Drawing.Size(218, 43)
        Me.TXBFirstWeight.TabIndex = 12
        Me.TXBFirstWeight.Text = "0"
        Me.TXBFirstWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBXDestination
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXDestination, 3)
        Me.CBXDestination.DataSource = Me.BSDestination
        Me.CBXDestination.DisplayMember = "OriginDestinationName"
        Me.CBXDestination.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXDestination.DropDownHeight = 150
        Me.CBXDestination.Enabled = False
        Me.CBXDestination.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXDestination.FormattingEnabled = True
        Me.CBXDestination.IntegralHeight = False
        Me.CBXDestination.Location = New System.Drawing.Point(3, 366)
        Me.CBXDestination.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXDestination.MaxDropDownItems = 10
        Me.CBXDestination.Name = "CBXDestination"
        Me.CBXDestination.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.CBXDestination, 2)
        Me.CBXDestination.Size = New System.Drawing.Size(179, 43)
        Me.CBXDestination.TabIndex = 11
        Me.CBXDestination.ValueMember = "ID"
        '
        'BSDestination
        '
        Me.BSDestination.DataSource = GetType(BelneNix.Tbl_OriginDestination)
        '
        'Label10
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label10, 2)
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label10.Location = New System.Drawing.Point(188, 364)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.Label10, 2)
        Me.Label10.Size = New System.Drawing.Size(106, 56)
        Me.Label10.TabIndex = 71
        Me.Label10.Text = "مقصد :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CBXOrigin
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXOrigin, 3)
        Me.CBXOrigin.DataSource = Me.BSOrigin
        Me.CBXOrigin.DisplayMember = "OriginDestinationName"
        Me.CBXOrigin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXOrigin.DropDownHeight = 150
        Me.CBXOrigin.Enabled = False
        Me.CBXOrigin.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXOrigin.FormattingEnabled = True
        Me.CBXOrigin.IntegralHeight = False
        Me.CBXOrigin.Location = New System.Drawing.Point(3, 310)
        Me.CBXOrigin.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXOrigin.MaxDropDownItems = 10
        Me.CBXOrigin.Name = "CBXOrigin"
        Me.CBXOrigin.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.CBXOrigin, 2)
        Me.CBXOrigin.Size = New System.Drawing.Size(179, 43)
        Me.CBXOrigin.TabIndex = 10
        Me.CBXOrigin.ValueMember = "ID"
        '
        'BSOrigin
        '
        Me.BSOrigin.DataSource = GetType(BelneNix.Tbl_OriginDestination)
        '
        'Label9
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label9, 2)
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label9.Location = New System.Drawing.Point(188, 308)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.Label9, 2)
        Me.Label9.Size = New System.Drawing.Size(106, 56)
        Me.Label9.TabIndex = 69
        Me.Label9.Text = "مبدا :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CBXTruckType
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXTruckType, 3)
        Me.CBXTruckType.DataSource = Me.BSTruckType
        Me.CBXTruckType.DisplayMember = "TruckName"
        Me.CBXTruckType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXTruckType.DropDownHeight = 150
        Me.CBXTruckType.Enabled = False
        Me.CBXTruckType.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXTruckType.FormattingEnabled = True
        Me.CBXTruckType.IntegralHeight = False
        Me.CBXTruckType.Location = New System.Drawing.Point(3, 254)
        Me.CBXTruckType.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXTruckType.MaxDropDownItems = 10
        Me.CBXTruckType.Name = "CBXTruckType"
        Me.CBXTruckType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.CBXTruckType, 2)
        Me.CBXTruckType.Size = New System.Drawing.Size(179, 43)
        Me.CBXTruckType.TabIndex = 9
        Me.CBXTruckType.ValueMember = "ID"
        '
        'BSTruckType
        '
        Me.BSTruckType.DataSource = GetType(BelneNix.Tbl_TruckType)
        '
        'Label8
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label8, 2)
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.Location = New System.Drawing.Point(188, 252)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.Label8, 2)
        Me.Label8.Size = New System.Drawing.Size(106, 56)
        Me.Label8.TabIndex = 67
        Me.Label8.Text = "نوع خودرو :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CBXSeller
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXSeller, 3)
        Me.CBXSeller.DataSource = Me.BSSeller
        Me.CBXSeller.DisplayMember = "PersonName"
        Me.CBXSeller.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXSeller.DropDownHeight = 250
        Me.CBXSeller.Enabled = False
        Me.CBXSeller.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXSeller.FormattingEnabled = True
        Me.CBXSeller.IntegralHeight = False
        Me.CBXSeller.Location = New System.Drawing.Point(300, 310)
        Me.CBXSeller.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXSeller.MaxDropDownItems = 10
        Me.CBXSeller.Name = "CBXSeller"
        Me.CBXSeller.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.CBXSeller, 2)
        Me.CBXSeller.Size = New System.Drawing.Size(162, 43)
        Me.CBXSeller.TabIndex = 6
        Me.CBXSeller.ValueMember = "ID"
        '
        'BSSeller
        '
        Me.BSSeller.DataSource = GetType(BelneNix.Tbl_Person)
        '
        'Label6
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label6, 2)
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(468, 308)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.Label6, 2)
        Me.Label6.Size = New System.Drawing.Size(106, 56)
        Me.Label6.TabIndex = 65
        Me.Label6.Text = "نام فروشنده :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CBXBuyer
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXBuyer, 3)
        Me.CBXBuyer.DataSource = Me.BSBuyer
        Me.CBXBuyer.DisplayMember = "PersonName"
        Me.CBXBuyer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXBuyer.DropDownHeight = 150
        Me.CBXBuyer.Enabled = False
        Me.CBXBuyer.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXBuyer.FormattingEnabled = True
        Me.CBXBuyer.IntegralHeight = False
        Me.CBXBuyer.Location = New System.Drawing.Point(300, 366)
        Me.CBXBuyer.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXBuyer.MaxDropDownItems = 10
        Me.CBXBuyer.Name = "CBXBuyer"
        Me.CBXBuyer.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.CBXBuyer, 2)
        Me.CBXBuyer.Size = New System.Drawing.Size(162, 43)
        Me.CBXBuyer.TabIndex = 7
        Me.CBXBuyer.ValueMember = "ID"
        '
        'BSBuyer
        '
        Me.BSBuyer.DataSource = GetType(BelneNix.Tbl_Person)
        '
        'Label7
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label7, 2)
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.Location = New System.Drawing.Point(468, 364)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.Label7, 2)
        Me.Label7.Size = New System.Drawing.Size(106, 56)
        Me.Label7.TabIndex = 65
        Me.Label7.Text = "نام خریدار :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CBXDriver
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXDriver, 3)
        Me.CBXDriver.DataSource = Me.BSDriver
        Me.CBXDriver.DisplayMember = "PersonName"
        Me.CBXDriver.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXDriver.DropDownHeight = 250
        Me.CBXDriver.Enabled = False
        Me.CBXDriver.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXDriver.FormattingEnabled = True
        Me.CBXDriver.IntegralHeight = False
        Me.CBXDriver.Location = New System.Drawing.Point(3, 198)
        Me.CBXDriver.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXDriver.MaxDropDownItems = 10
        Me.CBXDriver.Name = "CBXDriver"
        Me.CBXDriver.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.CBXDriver, 2)
        Me.CBXDriver.Size = New System.Drawing.Size(179, 43)
        Me.CBXDriver.TabIndex = 8
        Me.CBXDriver.ValueMember = "ID"
        '
        'BSDriver
        '
        Me.BSDriver.DataSource = GetType(BelneNix.Tbl_Person)
        '
        'Label5
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label5, 2)
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(188, 196)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.Label5, 2)
        Me.Label5.Size = New System.Drawing.Size(106, 56)
        Me.Label5.TabIndex = 65
        Me.Label5.Text = "نام راننده :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CBXLpLetter
        '
        Me.CBXLpLetter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBXLpLetter.BackColor = System.Drawing.SystemColors.Control
        Me.CBXLpLetter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBXLpLetter.Enabled = False
        Me.CBXLpLetter.Font = New System.Drawing.Font("B Titr", 22.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXLpLetter.ForeColor = System.Drawing.Color.Black
        Me.CBXLpLetter.FormattingEnabled = True
        Me.CBXLpLetter.Items.AddRange(New Object() {"-", "الف", "ب", "پ", "ت", "ج", "د", "س", "ص", "ط", "ق", "ک", "ع", "ل", "م", "ن", "و", "هـ", "ی"})
        Me.CBXLpLetter.Location = New System.Drawing.Point(244, 114)
        Me.CBXLpLetter.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXLpLetter.MaxLength = 3
        Me.CBXLpLetter.Name = "CBXLpLetter"
        Me.CBXLpLetter.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.CBXLpLetter, 2)
        Me.CBXLpLetter.Size = New System.Drawing.Size(50, 73)
        Me.CBXLpLetter.TabIndex = 1
        '
        'CBXWare
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXWare, 3)
        Me.CBXWare.DataSource = Me.BSWare
        Me.CBXWare.DisplayMember = "WareName"
        Me.CBXWare.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXWare.DropDownHeight = 250
        Me.CBXWare.Enabled = False
        Me.CBXWare.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXWare.FormattingEnabled = True
        Me.CBXWare.IntegralHeight = False
        Me.CBXWare.Location = New System.Drawing.Point(300, 254)
        Me.CBXWare.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXWare.MaxDropDownItems = 10
        Me.CBXWare.Name = "CBXWare"
        Me.CBXWare.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.CBXWare, 2)
        Me.CBXWare.Size = New System.Drawing.Size(162, 43)
        Me.CBXWare.TabIndex = 5
        Me.CBXWare.ValueMember = "ID"
        '
        'BSWare
        '
        Me.BSWare.DataSource = GetType(BelneNix.Tbl_Ware)
        '
        'Label4
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label4, 2)
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(468, 252)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.Label4, 2)
        Me.Label4.Size = New System.Drawing.Size(106, 56)
        Me.Label4.TabIndex = 60
        Me.Label4.Text = "نام کالا :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label3, 2)
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(468, 196)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.Label3, 2)
        Me.Label3.Size = New System.Drawing.Size(106, 56)
        Me.Label3.TabIndex = 58
        Me.Label3.Text = "کد انحصاری :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBUniqeCode
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBUniqeCode, 3)
        Me.TXBUniqeCode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBUniqeCode.Enabled = False
        Me.TXBUniqeCode.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBUniqeCode.Location = New System.Drawing.Point(300, 198)
        Me.TXBUniqeCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBUniqeCode.MaxLength = 25
        Me.TXBUniqeCode.Name = "TXBUniqeCode"
        Me.TXBUniqeCode.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.TXBUniqeCode, 2)
        Me.TXBUniqeCode.Size = New System.Drawing.Size(162, 43)
        Me.TXBUniqeCode.TabIndex = 4
        Me.TXBUniqeCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label2, 2)
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(468, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.Label2, 2)
        Me.Label2.Size = New System.Drawing.Size(106, 56)
        Me.Label2.TabIndex = 56
        Me.Label2.Text = " پلاک :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TXBLpNumber3
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBLpNumber3, 2)
        Me.TXBLpNumber3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBLpNumber3.Enabled = False
        Me.TXBLpNumber3.Font = New System.Drawing.Font("B Titr", 22.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBLpNumber3.Location = New System.Drawing.Point(300, 114)
        Me.TXBLpNumber3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBLpNumber3.MaxLength = 3
        Me.TXBLpNumber3.Name = "TXBLpNumber3"
        Me.TXBLpNumber3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.TXBLpNumber3, 2)
        Me.TXBLpNumber3.Size = New System.Drawing.Size(106, 73)
        Me.TXBLpNumber3.TabIndex = 2
        Me.TXBLpNumber3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXBLpnumber2Right
        '
        Me.TXBLpnumber2Right.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBLpnumber2Right.Enabled = False
        Me.TXBLpnumber2Right.Font = New System.Drawing.Font("B Titr", 22.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBLpnumber2Right.Location = New System.Drawing.Point(412, 114)
        Me.TXBLpnumber2Right.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBLpnumber2Right.MaxLength = 2
        Me.TXBLpnumber2Right.Name = "TXBLpnumber2Right"
        Me.TXBLpnumber2Right.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.TXBLpnumber2Right, 2)
        Me.TXBLpnumber2Right.Size = New System.Drawing.Size(50, 73)
        Me.TXBLpnumber2Right.TabIndex = 3
        Me.TXBLpnumber2Right.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXBLpNumber2left
        '
        Me.TXBLpNumber2left.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXBLpNumber2left.Enabled = False
        Me.TXBLpNumber2left.Font = New System.Drawing.Font("B Titr", 22.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBLpNumber2left.Location = New System.Drawing.Point(188, 114)
        Me.TXBLpNumber2left.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBLpNumber2left.MaxLength = 2
        Me.TXBLpNumber2left.Name = "TXBLpNumber2left"
        Me.TXBLpNumber2left.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.TXBLpNumber2left, 2)
        Me.TXBLpNumber2left.Size = New System.Drawing.Size(50, 73)
        Me.TXBLpNumber2left.TabIndex = 0
        Me.TXBLpNumber2left.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BTXCancel
        '
        Me.BTXCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXCancel.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.TableLayoutPanel1.SetColumnSpan(Me.BTXCancel, 2)
        Me.BTXCancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXCancel.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXCancel.Image = CType(resources.GetObject("BTXCancel.Image"), System.Drawing.Image)
        Me.BTXCancel.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXCancel.Location = New System.Drawing.Point(132, 2)
        Me.BTXCancel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXCancel.Name = "BTXCancel"
        Me.BTXCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.BTXCancel, 2)
        Me.BTXCancel.Size = New System.Drawing.Size(106, 52)
        Me.BTXCancel.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BTXCancel.TabIndex = 17
        Me.BTXCancel.Text = "انصراف"
        '
        'BTXExit
        '
        Me.BTXExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXExit.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.TableLayoutPanel1.SetColumnSpan(Me.BTXExit, 2)
        Me.BTXExit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXExit.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXExit.Image = CType(resources.GetObject("BTXExit.Image"), System.Drawing.Image)
        Me.BTXExit.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXExit.Location = New System.Drawing.Point(3, 2)
        Me.BTXExit.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXExit.Name = "BTXExit"
        Me.BTXExit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.BTXExit, 2)
        Me.BTXExit.Size = New System.Drawing.Size(123, 52)
        Me.BTXExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BTXExit.TabIndex = 18
        Me.BTXExit.Text = "بازگشت"
        '
        'BTXSave
        '
        Me.BTXSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXSave.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.TableLayoutPanel1.SetColumnSpan(Me.BTXSave, 2)
        Me.BTXSave.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXSave.Enabled = False
        Me.BTXSave.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXSave.Image = CType(resources.GetObject("BTXSave.Image"), System.Drawing.Image)
        Me.BTXSave.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXSave.Location = New System.Drawing.Point(244, 2)
        Me.BTXSave.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXSave.Name = "BTXSave"
        Me.BTXSave.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.BTXSave, 2)
        Me.BTXSave.Size = New System.Drawing.Size(106, 52)
        Me.BTXSave.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BTXSave.TabIndex = 16
        Me.BTXSave.Text = "ثبت"
        '
        'BTXNew
        '
        Me.BTXNew.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXNew.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.TableLayoutPanel1.SetColumnSpan(Me.BTXNew, 2)
        Me.BTXNew.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXNew.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXNew.Image = CType(resources.GetObject("BTXNew.Image"), System.Drawing.Image)
        Me.BTXNew.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXNew.Location = New System.Drawing.Point(580, 2)
        Me.BTXNew.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXNew.Name = "BTXNew"
        Me.BTXNew.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.BTXNew, 2)
        Me.BTXNew.Size = New System.Drawing.Size(106, 52)
        Me.BTXNew.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BTXNew.TabIndex = 13
        Me.BTXNew.Text = "جدید"
        '
        'BTXEdit
        '
        Me.BTXEdit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXEdit.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.TableLayoutPanel1.SetColumnSpan(Me.BTXEdit, 2)
        Me.BTXEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXEdit.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXEdit.Image = CType(resources.GetObject("BTXEdit.Image"), System.Drawing.Image)
        Me.BTXEdit.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXEdit.Location = New System.Drawing.Point(468, 2)
        Me.BTXEdit.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXEdit.Name = "BTXEdit"
        Me.BTXEdit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.BTXEdit, 2)
        Me.BTXEdit.Size = New System.Drawing.Size(106, 52)
        Me.BTXEdit.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BTXEdit.TabIndex = 14
        Me.BTXEdit.Text = "ویرایش"
        '
        'BTXDelete
        '
        Me.BTXDelete.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXDelete.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.TableLayoutPanel1.SetColumnSpan(Me.BTXDelete, 2)
        Me.BTXDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXDelete.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXDelete.Image = CType(resources.GetObject("BTXDelete.Image"), System.Drawing.Image)
        Me.BTXDelete.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXDelete.Location = New System.Drawing.Point(356, 2)
        Me.BTXDelete.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXDelete.Name = "BTXDelete"
        Me.BTXDelete.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.BTXDelete, 2)
        Me.BTXDelete.Size = New System.Drawing.Size(106, 52)
        Me.BTXDelete.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BTXDelete.TabIndex = 15
        Me.BTXDelete.Text = "حذف"
        '
        'Label1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label1, 4)
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("B Mitra", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(916, 3)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(3)
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TableLayoutPanel1.SetRowSpan(Me.Label1, 2)
        Me.Label1.Size = New System.Drawing.Size(218, 50)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "ثبت قبض سریع"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RGVWare
        '
        Me.RGVWare.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        CType(Me.RGVWare, Telerik.WinControls.RadControl).BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel1.SetColumnSpan(Me.RGVWare, 10)
        Me.RGVWare.Cursor = System.Windows.Forms.Cursors.Default
        CType(Me.RGVWare, Telerik.WinControls.RadControl).Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold)
        CType(Me.RGVWare, Telerik.WinControls.RadControl).ForeColor = System.Drawing.SystemColors.ControlText
        Me.RGVWare.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RGVWare.Location = New System.Drawing.Point(580, 58)
        Me.RGVWare.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RGVWare.MasterTemplate.AllowAddNewRow = False
        GridViewTextBoxColumn1.DataType = GetType(Integer)
        GridViewTextBoxColumn1.EnableExpressionEditor = False
        GridViewTextBoxColumn1.FieldName = "ID"
        GridViewTextBoxColumn1.FormatString = ""
        GridViewTextBoxColumn1.HeaderText = "کد"
        GridViewTextBoxColumn1.Name = "ID"
        GridViewTextBoxColumn1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn1.Width = 77
        GridViewTextBoxColumn6.EnableExpressionEditor = False
        GridViewTextBoxColumn6.FieldName = "LPNumber"
        GridViewTextBoxColumn6.FormatString = ""
        GridViewTextBoxColumn6.HeaderText = "شماره پلاک"
        GridViewTextBoxColumn6.Name = "LPNumber"
        GridViewTextBoxColumn6.Width = 233
        GridViewTextBoxColumn8.EnableExpressionEditor = False
        GridViewTextBoxColumn8.FieldName = "UniqueCode"
        GridViewTextBoxColumn8.FormatString = ""
        GridViewTextBoxColumn8.HeaderText = "کد انحصاری"
        GridViewTextBoxColumn8.Name = "UniqueCode"
        GridViewTextBoxColumn8.Width = 131
        GridViewTextBoxColumn9.DataType = GetType(Integer?)
        GridViewTextBoxColumn9.EnableExpressionEditor = False
        GridViewTextBoxColumn9.FieldName = "IDWare"
        GridViewTextBoxColumn9.FormatString = ""
        GridViewTextBoxColumn9.HeaderText = "کد کالا"
        GridViewTextBoxColumn9.Name = "IDWare"
        GridViewTextBoxColumn9.Width = 135
        GridViewTextBoxColumn10.EnableExpressionEditor = False
        GridViewTextBoxColumn10.FieldName = "WareName"
        GridViewTextBoxColumn10.FormatString = ""
        GridViewTextBoxColumn10.HeaderText = "نام کالا"
        GridViewTextBoxColumn10.Name = "WareName"
        GridViewTextBoxColumn10.Width = 188
        GridViewTextBoxColumn11.DataType = GetType(Integer?)
        GridViewTextBoxColumn11.EnableExpressionEditor = False
        GridViewTextBoxColumn11.FieldName = "IDSeller"
        GridViewTextBoxColumn11.HeaderText = "کد فروشنده"
        GridViewTextBoxColumn11.Name = "IDSeller"
        GridViewTextBoxColumn11.Width = 145
        GridViewTextBoxColumn12.EnableExpressionEditor = False
        GridViewTextBoxColumn12.FieldName = "SellerName"
        GridViewTextBoxColumn12.HeaderText = "فروشنده"
        GridViewTextBoxColumn12.Name = "SellerName"
        GridViewTextBoxColumn12.Width = 155
        GridViewTextBoxColumn13.DataType = GetType(Integer?)
        GridViewTextBoxColumn13.EnableExpressionEditor = False
        GridViewTextBoxColumn13.FieldName = "IDBuyer"
        GridViewTextBoxColumn13.HeaderText = "کد خریدار"
        GridViewTextBoxColumn13.Name = "IDBuyer"
        GridViewTextBoxColumn13.Width = 119
        GridViewTextBoxColumn14.EnableExpressionEditor = False
        GridViewTextBoxColumn14.FieldName = "BuyerName"
        GridViewTextBoxColumn14.HeaderText = "خریدار"
        GridViewTextBoxColumn14.Name = "BuyerName"
        GridViewTextBoxColumn14.Width = 145
        GridViewTextBoxColumn2.DataType = GetType(Integer?)
        GridViewTextBoxColumn2.EnableExpressionEditor = False
        GridViewTextBoxColumn2.FieldName = "IDDriver"
        GridViewTextBoxColumn2.HeaderText = "کد راننده"
        GridViewTextBoxColumn2.Name = "IDDriver"
        GridViewTextBoxColumn2.Width = 191
        GridViewTextBoxColumn3.EnableExpressionEditor = False
        GridViewTextBoxColumn3.FieldName = "DriverName"
        GridViewTextBoxColumn3.HeaderText = "راننده"
        GridViewTextBoxColumn3.Name = "DriverName"
        GridViewTextBoxColumn3.Width = 201
        GridViewTextBoxColumn4.DataType = GetType(Integer?)
        GridViewTextBoxColumn4.EnableExpressionEditor = False
        GridViewTextBoxColumn4.FieldName = "IDTruckType"
        GridViewTextBoxColumn4.HeaderText = "کد خودرو"
        GridViewTextBoxColumn4.Name = "IDTruckType"
        GridViewTextBoxColumn4.Width = 140
        GridViewTextBoxColumn5.EnableExpressionEditor = False
        GridViewTextBoxColumn5.FieldName = "TruckName"
        GridViewTextBoxColumn5.HeaderText = "نام خودرو"
        GridViewTextBoxColumn5.Name = "TruckName"
        GridViewTextBoxColumn5.Width = 199
        GridViewTextBoxColumn16.DataType = GetType(Integer?)
        GridViewTextBoxColumn16.EnableExpressionEditor = False
        GridViewTextBoxColumn16.FieldName = "IDOrigin"
        GridViewTextBoxColumn16.HeaderText = "کد مبدا"
        GridViewTextBoxColumn16.Name = "IDOrigin"
        GridViewTextBoxColumn16.Width = 160
        GridViewTextBoxColumn17.EnableExpressionEditor = False
        GridViewTextBoxColumn17.FieldName = "OriginName"
        GridViewTextBoxColumn17.HeaderText = "مبدا"
        GridViewTextBoxColumn17.Name = "OriginName"
        GridViewTextBoxColumn17.Width = 150
        GridViewTextBoxColumn18.DataType = GetType(Integer?)
        GridViewTextBoxColumn18.EnableExpressionEditor = False
        GridViewTextBoxColumn18.FieldName = "IDDestination"
        GridViewTextBoxColumn18.HeaderText = "کد مقصد"
        GridViewTextBoxColumn18.Name = "IDDestination"
        GridViewTextBoxColumn18.Width = 178
        GridViewTextBoxColumn19.EnableExpressionEditor = False
        GridViewTextBoxColumn19.FieldName = "DestinationName"
        GridViewTextBoxColumn19.HeaderText = "مقصد"
        GridViewTextBoxColumn19.Name = "DestinationName"
        GridViewTextBoxColumn19.Width = 182
        GridViewTextBoxColumn15.DataType = GetType(Long?)
        GridViewTextBoxColumn15.EnableExpressionEditor = False
        GridViewTextBoxColumn15.FieldName = "FirstWeight"
        GridViewTextBoxColumn15.HeaderText = "وزن اول"
        GridViewTextBoxColumn15.Name = "FirstWeight"
        GridViewTextBoxColumn15.Width = 155
        GridViewTextBoxColumn7.EnableExpressionEditor = False
        GridViewTextBoxColumn7.FieldName = "FirstDate"
        GridViewTextBoxColumn7.HeaderText = "تاریخ وزن اول"
        GridViewTextBoxColumn7.Name = "FirstDate"
        GridViewTextBoxColumn7.Width = 145
        GridViewTextBoxColumn20.EnableExpressionEditor = False
        GridViewTextBoxColumn20.FieldName = "FirstTime"
        GridViewTextBoxColumn20.HeaderText = "ساعت وزن اول"
        GridViewTextBoxColumn20.Name = "FirstTime"
        GridViewTextBoxColumn20.Width = 171
        Me.RGVWare.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewTextBoxColumn1, GridViewTextBoxColumn6, GridViewTextBoxColumn8, GridViewTextBoxColumn9, GridViewTextBoxColumn10, GridViewTextBoxColumn11, GridViewTextBoxColumn12, GridViewTextBoxColumn13, GridViewTextBoxColumn14, GridViewTextBoxColumn2, GridViewTextBoxColumn3, GridViewTextBoxColumn4, GridViewTextBoxColumn5, GridViewTextBoxColumn16, GridViewTextBoxColumn17, GridViewTextBoxColumn18, GridViewTextBoxColumn19, GridViewTextBoxColumn15, GridViewTextBoxColumn7, GridViewTextBoxColumn20})
        Me.RGVWare.MasterTemplate.DataSource = Me.BSFastReceipt
        Me.RGVWare.MasterTemplate.EnableFiltering = True
        Me.RGVWare.Name = "RGVWare"
        Me.RGVWare.ReadOnly = True
        Me.RGVWare.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.RGVWare, 18)
        Me.RGVWare.ShowGroupPanel = False
        Me.RGVWare.Size = New System.Drawing.Size(554, 516)
        Me.RGVWare.TabIndex = 58
        CType(Me.RGVWare, Telerik.WinControls.RadControl).Text = "RadGridView2"
        '
        'BSFastReceipt
        '
        Me.BSFastReceipt.DataSource = GetType(BelneNix.Vw_FastReceipt)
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
        Me.TableLayoutPanel1.Controls.Add(Me.BTXReadWeight, 14, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.RGVWare, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXExit, 18, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXCancel, 16, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXSave, 14, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXNew, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXDelete, 12, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXEdit, 10, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 10, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXBuyer, 12, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 10, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 10, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBLpnumber2Right, 12, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBLpNumber3, 13, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXOrigin, 17, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXLpLetter, 15, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXTruckType, 17, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBLpNumber2left, 16, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 10, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBUniqeCode, 12, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXDriver, 17, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 10, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXWare, 12, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXSeller, 12, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXDestination, 17, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 15, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 15, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 15, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 15, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 10, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 17, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 14, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBFirstDate, 14, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBFirstTime, 17, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBFirstWeight, 10, 16)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.RowCount = 20
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1137, 576)
        Me.TableLayoutPanel1.TabIndex = 75
        '
        'BTXReadWeight
        '
        Me.BTXReadWeight.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXReadWeight.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.TableLayoutPanel1.SetColumnSpan(Me.BTXReadWeight, 3)
        Me.BTXReadWeight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXReadWeight.Enabled = False
        Me.BTXReadWeight.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXReadWeight.Image = CType(resources.GetObject("BTXReadWeight.Image"), System.Drawing.Image)
        Me.BTXReadWeight.ImageFixedSize = New System.Drawing.Size(50, 50)
        Me.BTXReadWeight.Location = New System.Drawing.Point(188, 506)
        Me.BTXReadWeight.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXReadWeight.Name = "BTXReadWeight"
        Me.BTXReadWeight.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.BTXReadWeight, 2)
        Me.BTXReadWeight.Size = New System.Drawing.Size(162, 68)
        Me.BTXReadWeight.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BTXReadWeight.TabIndex = 166
        Me.BTXReadWeight.TabStop = False
        Me.BTXReadWeight.Tooltip = "خواندن وزن از نمایشگر"
        '
        'UCFastReceipt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "UCFastReceipt"
        Me.Size = New System.Drawing.Size(1137, 576)
        CType(Me.BSDestination, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSOrigin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSTruckType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSSeller, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSBuyer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSDriver, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSWare, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RGVWare.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RGVWare, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSFastReceipt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorMessage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TXBUniqeCode As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CBXSeller As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CBXBuyer As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CBXDriver As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CBXWare As System.Windows.Forms.ComboBox
    Friend WithEvents CBXTruckType As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CBXDestination As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CBXOrigin As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TXBFirstWeight As System.Windows.Forms.TextBox
    Friend WithEvents BTXCancel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXNew As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXEdit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXDelete As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RGVWare As Telerik.WinControls.UI.RadGridView
    Friend WithEvents TXBLpnumber2Right As System.Windows.Forms.TextBox
    Friend WithEvents TXBLpNumber2left As System.Windows.Forms.TextBox
    Friend WithEvents TXBLpNumber3 As System.Windows.Forms.TextBox
    Friend WithEvents CBXLpLetter As System.Windows.Forms.ComboBox
    Friend WithEvents ErrorMessage As System.Windows.Forms.ErrorProvider
    Friend WithEvents TXBFirstDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TXBFirstTime As System.Windows.Forms.MaskedTextBox
    Friend WithEvents BSWare As System.Windows.Forms.BindingSource
    Friend WithEvents BSDestination As System.Windows.Forms.BindingSource
    Friend WithEvents BSOrigin As System.Windows.Forms.BindingSource
    Friend WithEvents BSTruckType As System.Windows.Forms.BindingSource
    Friend WithEvents BSSeller As System.Windows.Forms.BindingSource
    Friend WithEvents BSBuyer As System.Windows.Forms.BindingSource
    Friend WithEvents BSDriver As System.Windows.Forms.BindingSource
    Friend WithEvents BSFastReceipt As System.Windows.Forms.BindingSource
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BTXReadWeight As DevComponents.DotNetBar.ButtonX

End Class
