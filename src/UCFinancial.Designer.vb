<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCFinancial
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
        Dim GridViewTextBoxColumn36 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn37 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn38 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewImageColumn1 As Telerik.WinControls.UI.GridViewImageColumn = New Telerik.WinControls.UI.GridViewImageColumn()
        Dim GridViewTextBoxColumn39 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn40 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn41 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn42 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn43 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewImageColumn2 As Telerik.WinControls.UI.GridViewImageColumn = New Telerik.WinControls.UI.GridViewImageColumn()
        Dim GridViewTextBoxColumn44 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn45 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn46 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn47 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn48 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn49 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCFinancial))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.MTBStart = New System.Windows.Forms.MaskedTextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.MTBEnd = New System.Windows.Forms.MaskedTextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.LBLFinalPriceBalance = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LBLFinalWeightBalance = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.LBLExpFinalPrice = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LBLExpFinalWeight = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RGVWare = New Telerik.WinControls.UI.RadGridView()
        Me.BSReceipts = New System.Windows.Forms.BindingSource(Me.components)
        Me.BTXExit = New DevComponents.DotNetBar.ButtonX()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LBLImpFinalWeight = New System.Windows.Forms.Label()
        Me.LBLImpFinalPrice = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LBLTotalTariff = New System.Windows.Forms.Label()
        Me.BSBuyer = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSSeller = New System.Windows.Forms.BindingSource(Me.components)
        Me.BSWare = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.RGVWare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RGVWare.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSReceipts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSBuyer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSSeller, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSWare, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.MTBStart, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label16, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.MTBEnd, 7, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label15, 12, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.LBLFinalPriceBalance, 9, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.Label17, 6, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 4, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.LBLFinalWeightBalance, 3, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 0, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 12, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.LBLExpFinalPrice, 9, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 6, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 4, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.LBLExpFinalWeight, 3, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.RGVWare, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXExit, 18, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 6, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 5, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 13, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 12, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.LBLImpFinalWeight, 3, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.LBLImpFinalPrice, 9, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 19, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.LBLTotalTariff, 16, 19)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.RowCount = 21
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
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1198, 775)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label13
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label13, 2)
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label13.Location = New System.Drawing.Point(1083, 74)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label13.Size = New System.Drawing.Size(112, 37)
        Me.Label13.TabIndex = 146
        Me.Label13.Text = "از تاریخ :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'MTBStart
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.MTBStart, 3)
        Me.MTBStart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MTBStart.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold)
        Me.MTBStart.Location = New System.Drawing.Point(906, 77)
        Me.MTBStart.Mask = "####/##/##"
        Me.MTBStart.Name = "MTBStart"
        Me.MTBStart.Size = New System.Drawing.Size(171, 43)
        Me.MTBStart.TabIndex = 148
        Me.MTBStart.TabStop = False
        Me.MTBStart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label16, 2)
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label16.Location = New System.Drawing.Point(788, 74)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label16.Size = New System.Drawing.Size(112, 37)
        Me.Label16.TabIndex = 147
        Me.Label16.Text = "تا تاریخ :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'MTBEnd
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.MTBEnd, 3)
        Me.MTBEnd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MTBEnd.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold)
        Me.MTBEnd.Location = New System.Drawing.Point(611, 77)
        Me.MTBEnd.Mask = "####/##/##"
        Me.MTBEnd.Name = "MTBEnd"
        Me.MTBEnd.Size = New System.Drawing.Size(171, 43)
        Me.MTBEnd.TabIndex = 149
        Me.MTBEnd.TabStop = False
        Me.MTBEnd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label15.Location = New System.Drawing.Point(434, 703)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label15.Size = New System.Drawing.Size(53, 37)
        Me.Label15.TabIndex = 76
        Me.Label15.Text = "ریال"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBLFinalPriceBalance
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.LBLFinalPriceBalance, 3)
        Me.LBLFinalPriceBalance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBLFinalPriceBalance.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLFinalPriceBalance.Location = New System.Drawing.Point(493, 703)
        Me.LBLFinalPriceBalance.Name = "LBLFinalPriceBalance"
        Me.LBLFinalPriceBalance.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBLFinalPriceBalance.Size = New System.Drawing.Size(171, 37)
        Me.LBLFinalPriceBalance.TabIndex = 75
        Me.LBLFinalPriceBalance.Text = "0"
        Me.LBLFinalPriceBalance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label17, 3)
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label17.Location = New System.Drawing.Point(670, 703)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label17.Size = New System.Drawing.Size(171, 37)
        Me.Label17.TabIndex = 74
        Me.Label17.Text = "بالانس قیمت نهایی :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("B Mitra", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label11.Location = New System.Drawing.Point(847, 703)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label11.Size = New System.Drawing.Size(53, 37)
        Me.Label11.TabIndex = 73
        Me.Label11.Text = "کیلوگرم"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBLFinalWeightBalance
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.LBLFinalWeightBalance, 2)
        Me.LBLFinalWeightBalance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBLFinalWeightBalance.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLFinalWeightBalance.Location = New System.Drawing.Point(906, 703)
        Me.LBLFinalWeightBalance.Name = "LBLFinalWeightBalance"
        Me.LBLFinalWeightBalance.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBLFinalWeightBalance.Size = New System.Drawing.Size(112, 37)
        Me.LBLFinalWeightBalance.TabIndex = 72
        Me.LBLFinalWeightBalance.Text = "0"
        Me.LBLFinalWeightBalance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label14, 3)
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label14.Location = New System.Drawing.Point(1024, 703)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label14.Size = New System.Drawing.Size(171, 37)
        Me.Label14.TabIndex = 71
        Me.Label14.Text = "بالانس وزن نهایی :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label12.Location = New System.Drawing.Point(434, 666)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label12.Size = New System.Drawing.Size(53, 37)
        Me.Label12.TabIndex = 70
        Me.Label12.Text = "ریال"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBLExpFinalPrice
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.LBLExpFinalPrice, 3)
        Me.LBLExpFinalPrice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBLExpFinalPrice.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLExpFinalPrice.Location = New System.Drawing.Point(493, 666)
        Me.LBLExpFinalPrice.Name = "LBLExpFinalPrice"
        Me.LBLExpFinalPrice.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LBLExpFinalPrice.Size = New System.Drawing.Size(171, 37)
        Me.LBLExpFinalPrice.TabIndex = 69
        Me.LBLExpFinalPrice.Text = "0"
        Me.LBLExpFinalPrice.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label9, 3)
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label9.Location = New System.Drawing.Point(670, 666)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(171, 37)
        Me.Label9.TabIndex = 68
        Me.Label9.Text = "مجموع قیمت نهایی صادره :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("B Mitra", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label10.Location = New System.Drawing.Point(847, 666)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label10.Size = New System.Drawing.Size(53, 37)
        Me.Label10.TabIndex = 67
        Me.Label10.Text = "کیلوگرم"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBLExpFinalWeight
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.LBLExpFinalWeight, 2)
        Me.LBLExpFinalWeight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBLExpFinalWeight.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLExpFinalWeight.Location = New System.Drawing.Point(906, 666)
        Me.LBLExpFinalWeight.Name = "LBLExpFinalWeight"
        Me.LBLExpFinalWeight.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LBLExpFinalWeight.Size = New System.Drawing.Size(112, 37)
        Me.LBLExpFinalWeight.TabIndex = 66
        Me.LBLExpFinalWeight.Text = "0"
        Me.LBLExpFinalWeight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label8, 3)
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.Location = New System.Drawing.Point(1024, 666)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(171, 37)
        Me.Label8.TabIndex = 65
        Me.Label8.Text = "مجموع وزن نهایی صادره :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label4, 5)
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("B Mitra", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(906, 3)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3)
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New System.Windows.Forms.Padding(3)
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TableLayoutPanel1.SetRowSpan(Me.Label4, 2)
        Me.Label4.Size = New System.Drawing.Size(289, 68)
        Me.Label4.TabIndex = 64
        Me.Label4.Text = "صندوق"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label1, 3)
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(1024, 629)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(171, 37)
        Me.Label1.TabIndex = 63
        Me.Label1.Text = "مجموع وزن نهایی وارده :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RGVWare
        '
        Me.RGVWare.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel1.SetColumnSpan(Me.RGVWare, 20)
        Me.RGVWare.Cursor = System.Windows.Forms.Cursors.Default
        Me.RGVWare.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RGVWare.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold)
        Me.RGVWare.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RGVWare.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RGVWare.Location = New System.Drawing.Point(3, 150)
        Me.RGVWare.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RGVWare.MasterTemplate.AllowAddNewRow = False
        GridViewTextBoxColumn1.EnableExpressionEditor = False
        GridViewTextBoxColumn1.FieldName = "ID"
        GridViewTextBoxColumn1.HeaderText = "سریال"
        GridViewTextBoxColumn1.IsVisible = False
        GridViewTextBoxColumn1.Name = "ID"
        GridViewTextBoxColumn1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn1.Width = 165
        GridViewTextBoxColumn2.EnableExpressionEditor = False
        GridViewTextBoxColumn2.FieldName = "ReceiptNumber"
        GridViewTextBoxColumn2.FormatString = ""
        GridViewTextBoxColumn2.HeaderText = "شماره قبض"
        GridViewTextBoxColumn2.Name = "ReceiptNumber"
        GridViewTextBoxColumn2.Width = 119
        GridViewTextBoxColumn3.EnableExpressionEditor = False
        GridViewTextBoxColumn3.FieldName = "ReceiptDate"
        GridViewTextBoxColumn3.FormatString = ""
        GridViewTextBoxColumn3.HeaderText = "تاریخ"
        GridViewTextBoxColumn3.Name = "ReceiptDate"
        GridViewTextBoxColumn3.Width = 121
        GridViewTextBoxColumn4.EnableExpressionEditor = False
        GridViewTextBoxColumn4.FieldName = "LPNumber"
        GridViewTextBoxColumn4.HeaderText = "شماره پلاک"
        GridViewTextBoxColumn4.IsVisible = False
        GridViewTextBoxColumn4.Name = "LPNumber"
        GridViewTextBoxColumn4.Width = 195
        GridViewTextBoxColumn5.EnableExpressionEditor = False
        GridViewTextBoxColumn5.FieldName = "UniqeCode"
        GridViewTextBoxColumn5.HeaderText = "کد انحصاری"
        GridViewTextBoxColumn5.IsVisible = False
        GridViewTextBoxColumn5.Name = "UniqueCode"
        GridViewTextBoxColumn5.Width = 124
        GridViewTextBoxColumn6.EnableExpressionEditor = False
        GridViewTextBoxColumn6.FieldName = "IDWare"
        GridViewTextBoxColumn6.HeaderText = "کد کالا"
        GridViewTextBoxColumn6.IsVisible = False
        GridViewTextBoxColumn6.Name = "IDWare"
        GridViewTextBoxColumn6.Width = 135
        GridViewTextBoxColumn7.EnableExpressionEditor = False
        GridViewTextBoxColumn7.FieldName = "WareName"
        GridViewTextBoxColumn7.FormatString = ""
        GridViewTextBoxColumn7.HeaderText = "نام کالا"
        GridViewTextBoxColumn7.Name = "WareName"
        GridViewTextBoxColumn7.Width = 158
        GridViewTextBoxColumn8.EnableExpressionEditor = False
        GridViewTextBoxColumn8.FieldName = "IDSeller"
        GridViewTextBoxColumn8.HeaderText = "کد فروشنده"
        GridViewTextBoxColumn8.IsVisible = False
        GridViewTextBoxColumn8.Name = "IDSeller"
        GridViewTextBoxColumn8.Width = 145
        GridViewTextBoxColumn9.EnableExpressionEditor = False
        GridViewTextBoxColumn9.FieldName = "SellerName"
        GridViewTextBoxColumn9.FormatString = ""
        GridViewTextBoxColumn9.HeaderText = "فروشنده"
        GridViewTextBoxColumn9.Name = "SellerName"
        GridViewTextBoxColumn9.Width = 155
        GridViewTextBoxColumn10.EnableExpressionEditor = False
        GridViewTextBoxColumn10.FieldName = "IDBuyer"
        GridViewTextBoxColumn10.HeaderText = "کد خریدار"
        GridViewTextBoxColumn10.IsVisible = False
        GridViewTextBoxColumn10.Name = "IDBuyer"
        GridViewTextBoxColumn10.Width = 119
        GridViewTextBoxColumn11.EnableExpressionEditor = False
        GridViewTextBoxColumn11.FieldName = "BuyerName"
        GridViewTextBoxColumn11.FormatString = ""
        GridViewTextBoxColumn11.HeaderText = "خریدار"
        GridViewTextBoxColumn11.Name = "BuyerName"
        GridViewTextBoxColumn11.Width = 145
        GridViewTextBoxColumn12.EnableExpressionEditor = False
        GridViewTextBoxColumn12.FieldName = "IDDriver"
        GridViewTextBoxColumn12.HeaderText = "کد راننده"
        GridViewTextBoxColumn12.IsVisible = False
        GridViewTextBoxColumn12.Name = "IDDriver"
        GridViewTextBoxColumn12.Width = 191
        GridViewTextBoxColumn13.EnableExpressionEditor = False
        GridViewTextBoxColumn13.FieldName = "DriverName"
        GridViewTextBoxColumn13.HeaderText = "راننده"
        GridViewTextBoxColumn13.IsVisible = False
        GridViewTextBoxColumn13.Name = "DriverName"
        GridViewTextBoxColumn13.Width = 201
        GridViewTextBoxColumn14.EnableExpressionEditor = False
        GridViewTextBoxColumn14.FieldName = "IDTruckType"
        GridViewTextBoxColumn14.HeaderText = "کد خودرو"
        GridViewTextBoxColumn14.IsVisible = False
        GridViewTextBoxColumn14.Name = "IDTruckType"
        GridViewTextBoxColumn14.Width = 140
        GridViewTextBoxColumn15.EnableExpressionEditor = False
        GridViewTextBoxColumn15.FieldName = "TruckName"
        GridViewTextBoxColumn15.HeaderText = "نام خودرو"
        GridViewTextBoxColumn15.IsVisible = False
        GridViewTextBoxColumn15.Name = "TruckName"
        GridViewTextBoxColumn15.Width = 199
        GridViewTextBoxColumn16.EnableExpressionEditor = False
        GridViewTextBoxColumn16.FieldName = "IDOrigin"
        GridViewTextBoxColumn16.HeaderText = "کد مبدا"
        GridViewTextBoxColumn16.IsVisible = False
        GridViewTextBoxColumn16.Name = "IDOrigin"
        GridViewTextBoxColumn16.Width = 160
        GridViewTextBoxColumn17.EnableExpressionEditor = False
        GridViewTextBoxColumn17.FieldName = "OriginName"
        GridViewTextBoxColumn17.HeaderText = "مبدا"
        GridViewTextBoxColumn17.IsVisible = False
        GridViewTextBoxColumn17.Name = "OriginName"
        GridViewTextBoxColumn17.Width = 150
        GridViewTextBoxColumn18.EnableExpressionEditor = False
        GridViewTextBoxColumn18.FieldName = "IDDestination"
        GridViewTextBoxColumn18.HeaderText = "کد مقصد"
        GridViewTextBoxColumn18.IsVisible = False
        GridViewTextBoxColumn18.Name = "IDDestination"
        GridViewTextBoxColumn18.Width = 178
        GridViewTextBoxColumn19.EnableExpressionEditor = False
        GridViewTextBoxColumn19.FieldName = "DestinationName"
        GridViewTextBoxColumn19.HeaderText = "مقصد"
        GridViewTextBoxColumn19.IsVisible = False
        GridViewTextBoxColumn19.Name = "DestinationName"
        GridViewTextBoxColumn19.Width = 182
        GridViewTextBoxColumn20.EnableExpressionEditor = False
        GridViewTextBoxColumn20.FieldName = "OriginReceiptDate"
        GridViewTextBoxColumn20.HeaderText = "تاریخ قبض مبدا"
        GridViewTextBoxColumn20.IsVisible = False
        GridViewTextBoxColumn20.Name = "OriginReceiptDate"
        GridViewTextBoxColumn20.Width = 155
        GridViewTextBoxColumn21.EnableExpressionEditor = False
        GridViewTextBoxColumn21.FieldName = "OriginReceiptNumber"
        GridViewTextBoxColumn21.HeaderText = "شماره قبض مبدا"
        GridViewTextBoxColumn21.IsVisible = False
        GridViewTextBoxColumn21.Name = "OriginReceiptNumber"
        GridViewTextBoxColumn21.Width = 145
        GridViewTextBoxColumn22.EnableExpressionEditor = False
        GridViewTextBoxColumn22.FieldName = "OriginReceiptWeight"
        GridViewTextBoxColumn22.HeaderText = "وزن مبدا"
        GridViewTextBoxColumn22.IsVisible = False
        GridViewTextBoxColumn22.Name = "OriginReceiptWeight"
        GridViewTextBoxColumn22.Width = 171
        GridViewTextBoxColumn23.EnableExpressionEditor = False
        GridViewTextBoxColumn23.FieldName = "OperateTypeName"
        GridViewTextBoxColumn23.FormatString = ""
        GridViewTextBoxColumn23.HeaderText = "وارده/صادره"
        GridViewTextBoxColumn23.Name = "OperateTypeName"
        GridViewTextBoxColumn23.Width = 166
        GridViewTextBoxColumn24.EnableExpressionEditor = False
        GridViewTextBoxColumn24.FieldName = "NetWeight"
        GridViewTextBoxColumn24.FormatString = ""
        GridViewTextBoxColumn24.HeaderText = "وزن قبل از کسر افت"
        GridViewTextBoxColumn24.Name = "NetWeight"
        GridViewTextBoxColumn24.Width = 183
        GridViewTextBoxColumn25.EnableExpressionEditor = False
        GridViewTextBoxColumn25.FieldName = "WeightDrop"
        GridViewTextBoxColumn25.FormatString = ""
        GridViewTextBoxColumn25.HeaderText = "افت وزن"
        GridViewTextBoxColumn25.Name = "WeightDrop"
        GridViewTextBoxColumn25.Width = 107
        GridViewTextBoxColumn26.EnableExpressionEditor = False
        GridViewTextBoxColumn26.FieldName = "WeightDropPercent"
        GridViewTextBoxColumn26.HeaderText = "درصد افت وزن"
        GridViewTextBoxColumn26.IsVisible = False
        GridViewTextBoxColumn26.Name = "WeightDropPercent"
        GridViewTextBoxColumn26.Width = 153
        GridViewTextBoxColumn27.EnableExpressionEditor = False
        GridViewTextBoxColumn27.FieldName = "FinalWeight"
        GridViewTextBoxColumn27.FormatString = ""
        GridViewTextBoxColumn27.HeaderText = "وزن نهایی"
        GridViewTextBoxColumn27.Name = "FinalWeight"
        GridViewTextBoxColumn27.Width = 139
        GridViewTextBoxColumn28.EnableExpressionEditor = False
        GridViewTextBoxColumn28.FieldName = "WarePrice"
        GridViewTextBoxColumn28.FormatString = ""
        GridViewTextBoxColumn28.HeaderText = "قیمت واحد کالا"
        GridViewTextBoxColumn28.Name = "WarePrice"
        GridViewTextBoxColumn28.Width = 156
        GridViewTextBoxColumn29.EnableExpressionEditor = False
        GridViewTextBoxColumn29.FieldName = "NetPrice"
        GridViewTextBoxColumn29.HeaderText = "قیمت ناخالص"
        GridViewTextBoxColumn29.Name = "NetPrice"
        GridViewTextBoxColumn29.Width = 198
        GridViewTextBoxColumn30.EnableExpressionEditor = False
        GridViewTextBoxColumn30.FieldName = "Discount"
        GridViewTextBoxColumn30.HeaderText = "تخفیف"
        GridViewTextBoxColumn30.Name = "Discount"
        GridViewTextBoxColumn30.Width = 142
        GridViewTextBoxColumn31.EnableExpressionEditor = False
        GridViewTextBoxColumn31.FieldName = "Tax"
        GridViewTextBoxColumn31.HeaderText = "مالیات"
        GridViewTextBoxColumn31.Name = "Tax"
        GridViewTextBoxColumn31.Width = 160
        GridViewTextBoxColumn32.EnableExpressionEditor = False
        GridViewTextBoxColumn32.FieldName = "TaxPercent"
        GridViewTextBoxColumn32.HeaderText = "درصد مالیات"
        GridViewTextBoxColumn32.IsVisible = False
        GridViewTextBoxColumn32.Name = "TaxPercent"
        GridViewTextBoxColumn32.Width = 130
        GridViewTextBoxColumn33.EnableExpressionEditor = False
        GridViewTextBoxColumn33.FieldName = "DiscountPercent"
        GridViewTextBoxColumn33.HeaderText = "درصد تخفیف"
        GridViewTextBoxColumn33.IsVisible = False
        GridViewTextBoxColumn33.Name = "DiscountPercent"
        GridViewTextBoxColumn33.Width = 155
        GridViewTextBoxColumn34.EnableExpressionEditor = False
        GridViewTextBoxColumn34.FieldName = "FirstWeight"
        GridViewTextBoxColumn34.HeaderText = "وزن اول"
        GridViewTextBoxColumn34.IsVisible = False
        GridViewTextBoxColumn34.Name = "FirstWeight"
        GridViewTextBoxColumn35.EnableExpressionEditor = False
        GridViewTextBoxColumn35.FieldName = "FirstWeightDate"
        GridViewTextBoxColumn35.HeaderText = "تاریخ توزین اول"
        GridViewTextBoxColumn35.IsVisible = False
        GridViewTextBoxColumn35.Name = "FirstWeightDate"
        GridViewTextBoxColumn36.EnableExpressionEditor = False
        GridViewTextBoxColumn36.FieldName = "FirstWeightTime"
        GridViewTextBoxColumn36.HeaderText = "ساعت توزین اول"
        GridViewTextBoxColumn36.IsVisible = False
        GridViewTextBoxColumn36.Name = "FirstWeightTime"
        GridViewTextBoxColumn37.EnableExpressionEditor = False
        GridViewTextBoxColumn37.FieldName = "FinalPrice"
        GridViewTextBoxColumn37.HeaderText = "قیمت نهایی"
        GridViewTextBoxColumn37.Name = "FinalPrice"
        GridViewTextBoxColumn37.Width = 186
        GridViewTextBoxColumn38.EnableExpressionEditor = False
        GridViewTextBoxColumn38.FieldName = "FirstWeightTariff"
        GridViewTextBoxColumn38.HeaderText = "تعرفه توزین اول"
        GridViewTextBoxColumn38.Name = "FirstWeightTariff"
        GridViewTextBoxColumn38.Width = 154
        GridViewImageColumn1.EnableExpressionEditor = False
        GridViewImageColumn1.FieldName = "FirstWeightImage"
        GridViewImageColumn1.HeaderText = "عکس توزین اول"
        GridViewImageColumn1.IsVisible = False
        GridViewImageColumn1.Name = "FirstWeightImage"
        GridViewTextBoxColumn39.EnableExpressionEditor = False
        GridViewTextBoxColumn39.FieldName = "SecondWeight"
        GridViewTextBoxColumn39.HeaderText = "وزن دوم"
        GridViewTextBoxColumn39.IsVisible = False
        GridViewTextBoxColumn39.Name = "SecondWeight"
        GridViewTextBoxColumn40.EnableExpressionEditor = False
        GridViewTextBoxColumn40.FieldName = "SecondWeightDate"
        GridViewTextBoxColumn40.HeaderText = "تاریخ توزین دوم"
        GridViewTextBoxColumn40.IsVisible = False
        GridViewTextBoxColumn40.Name = "SecondWeightDate"
        GridViewTextBoxColumn41.EnableExpressionEditor = False
        GridViewTextBoxColumn41.FieldName = "SecondWeightTime"
        GridViewTextBoxColumn41.HeaderText = "ساعت توزین دوم"
        GridViewTextBoxColumn41.IsVisible = False
        GridViewTextBoxColumn41.Name = "SecondWeightTime"
        GridViewTextBoxColumn42.EnableExpressionEditor = False
        GridViewTextBoxColumn42.FieldName = "SecondWeightTariff"
        GridViewTextBoxColumn42.HeaderText = "تعرفه توزین دوم"
        GridViewTextBoxColumn42.Name = "SecondWeightTariff"
        GridViewTextBoxColumn42.Width = 177
        GridViewTextBoxColumn43.EnableExpressionEditor = False
        GridViewTextBoxColumn43.FieldName = "TotalTariff"
        GridViewTextBoxColumn43.HeaderText = "جمع تعرفه توزین"
        GridViewTextBoxColumn43.Name = "TotalTariff"
        GridViewTextBoxColumn43.Width = 173
        GridViewImageColumn2.EnableExpressionEditor = False
        GridViewImageColumn2.FieldName = "SecondWieghtImage"
        GridViewImageColumn2.HeaderText = "عکس توزین دوم"
        GridViewImageColumn2.IsVisible = False
        GridViewImageColumn2.Name = "SecondWieghtImage"
        GridViewTextBoxColumn44.EnableExpressionEditor = False
        GridViewTextBoxColumn44.FieldName = "OperateTypeCode"
        GridViewTextBoxColumn44.HeaderText = "کد وارده/صادره"
        GridViewTextBoxColumn44.IsVisible = False
        GridViewTextBoxColumn44.Name = "OperateTypeCode"
        GridViewTextBoxColumn45.EnableExpressionEditor = False
        GridViewTextBoxColumn45.FieldName = "ReceiptRemark"
        GridViewTextBoxColumn45.HeaderText = "توضیحات"
        GridViewTextBoxColumn45.IsVisible = False
        GridViewTextBoxColumn45.Name = "ReceiptRemark"
        GridViewTextBoxColumn46.EnableExpressionEditor = False
        GridViewTextBoxColumn46.FieldName = "ReceiptStatusCode"
        GridViewTextBoxColumn46.HeaderText = "کد وضعیت قبض"
        GridViewTextBoxColumn46.IsVisible = False
        GridViewTextBoxColumn46.Name = "ReceiptStatusCode"
        GridViewTextBoxColumn47.EnableExpressionEditor = False
        GridViewTextBoxColumn47.FieldName = "ReceiptStatusName"
        GridViewTextBoxColumn47.HeaderText = "وضعیت قبض"
        GridViewTextBoxColumn47.IsVisible = False
        GridViewTextBoxColumn47.Name = "ReceiptStatusName"
        GridViewTextBoxColumn48.EnableExpressionEditor = False
        GridViewTextBoxColumn48.FieldName = "IDUser"
        GridViewTextBoxColumn48.HeaderText = "کد کاربر"
        GridViewTextBoxColumn48.IsVisible = False
        GridViewTextBoxColumn48.Name = "IDUser"
        GridViewTextBoxColumn49.EnableExpressionEditor = False
        GridViewTextBoxColumn49.FieldName = "UserName"
        GridViewTextBoxColumn49.HeaderText = "نام کاربر"
        GridViewTextBoxColumn49.Name = "UserName"
        GridViewTextBoxColumn49.Width = 114
        Me.RGVWare.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewTextBoxColumn1, GridViewTextBoxColumn2, GridViewTextBoxColumn3, GridViewTextBoxColumn4, GridViewTextBoxColumn5, GridViewTextBoxColumn6, GridViewTextBoxColumn7, GridViewTextBoxColumn8, GridViewTextBoxColumn9, GridViewTextBoxColumn10, GridViewTextBoxColumn11, GridViewTextBoxColumn12, GridViewTextBoxColumn13, GridViewTextBoxColumn14, GridViewTextBoxColumn15, GridViewTextBoxColumn16, GridViewTextBoxColumn17, GridViewTextBoxColumn18, GridViewTextBoxColumn19, GridViewTextBoxColumn20, GridViewTextBoxColumn21, GridViewTextBoxColumn22, GridViewTextBoxColumn23, GridViewTextBoxColumn24, GridViewTextBoxColumn25, GridViewTextBoxColumn26, GridViewTextBoxColumn27, GridViewTextBoxColumn28, GridViewTextBoxColumn29, GridViewTextBoxColumn30, GridViewTextBoxColumn31, GridViewTextBoxColumn32, GridViewTextBoxColumn33, GridViewTextBoxColumn34, GridViewTextBoxColumn35, GridViewTextBoxColumn36, GridViewTextBoxColumn37, GridViewTextBoxColumn38, GridViewImageColumn1, GridViewTextBoxColumn39, GridViewTextBoxColumn40, GridViewTextBoxColumn41, GridViewTextBoxColumn42, GridViewTextBoxColumn43, GridViewImageColumn2, GridViewTextBoxColumn44, GridViewTextBoxColumn45, GridViewTextBoxColumn46, GridViewTextBoxColumn47, GridViewTextBoxColumn48, GridViewTextBoxColumn49})
        Me.RGVWare.MasterTemplate.DataSource = Me.BSReceipts
        Me.RGVWare.MasterTemplate.EnableFiltering = True
        Me.RGVWare.Name = "RGVWare"
        Me.RGVWare.ReadOnly = True
        Me.RGVWare.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.RGVWare, 13)
        Me.RGVWare.ShowGroupPanel = False
        Me.RGVWare.Size = New System.Drawing.Size(1192, 477)
        Me.RGVWare.TabIndex = 60
        Me.RGVWare.Text = "RadGridView2"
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
        Me.BTXExit.Location = New System.Drawing.Point(1, 1)
        Me.BTXExit.Margin = New System.Windows.Forms.Padding(1)
        Me.BTXExit.Name = "BTXExit"
        Me.BTXExit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.BTXExit, 2)
        Me.BTXExit.Size = New System.Drawing.Size(134, 72)
        Me.BTXExit.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.BTXExit.TabIndex = 7
        Me.BTXExit.Text = "بازگشت"
        '
        'Label2
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label2, 3)
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(670, 629)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(171, 37)
        Me.Label2.TabIndex = 62
        Me.Label2.Text = "مجموع قیمت نهایی وارده :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("B Mitra", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(847, 629)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(53, 37)
        Me.Label5.TabIndex = 63
        Me.Label5.Text = "کیلوگرم"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label3, 3)
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(257, 703)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(171, 37)
        Me.Label3.TabIndex = 62
        Me.Label3.Text = "مجموع تعرفه توزین :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(434, 629)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(53, 37)
        Me.Label6.TabIndex = 63
        Me.Label6.Text = "ریال"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBLImpFinalWeight
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.LBLImpFinalWeight, 2)
        Me.LBLImpFinalWeight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBLImpFinalWeight.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLImpFinalWeight.Location = New System.Drawing.Point(906, 629)
        Me.LBLImpFinalWeight.Name = "LBLImpFinalWeight"
        Me.LBLImpFinalWeight.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LBLImpFinalWeight.Size = New System.Drawing.Size(112, 37)
        Me.LBLImpFinalWeight.TabIndex = 63
        Me.LBLImpFinalWeight.Text = "0"
        Me.LBLImpFinalWeight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBLImpFinalPrice
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.LBLImpFinalPrice, 3)
        Me.LBLImpFinalPrice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBLImpFinalPrice.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLImpFinalPrice.Location = New System.Drawing.Point(493, 629)
        Me.LBLImpFinalPrice.Name = "LBLImpFinalPrice"
        Me.LBLImpFinalPrice.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LBLImpFinalPrice.Size = New System.Drawing.Size(171, 37)
        Me.LBLImpFinalPrice.TabIndex = 63
        Me.LBLImpFinalPrice.Text = "0"
        Me.LBLImpFinalPrice.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 703)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(71, 37)
        Me.Label7.TabIndex = 63
        Me.Label7.Text = "ریال"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LBLTotalTariff
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.LBLTotalTariff, 3)
        Me.LBLTotalTariff.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBLTotalTariff.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLTotalTariff.Location = New System.Drawing.Point(80, 703)
        Me.LBLTotalTariff.Name = "LBLTotalTariff"
        Me.LBLTotalTariff.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LBLTotalTariff.Size = New System.Drawing.Size(171, 37)
        Me.LBLTotalTariff.TabIndex = 63
        Me.LBLTotalTariff.Text = "0"
        Me.LBLTotalTariff.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UCFinancial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "UCFinancial"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(1198, 775)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.RGVWare.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RGVWare, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSReceipts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSBuyer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSSeller, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSWare, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BTXExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents RGVWare As Telerik.WinControls.UI.RadGridView
    Friend WithEvents BSReceipts As System.Windows.Forms.BindingSource
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LBLImpFinalWeight As System.Windows.Forms.Label
    Friend WithEvents LBLImpFinalPrice As System.Windows.Forms.Label
    Friend WithEvents LBLTotalTariff As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LBLExpFinalWeight As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LBLExpFinalPrice As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LBLFinalWeightBalance As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents LBLFinalPriceBalance As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents MTBStart As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents MTBEnd As System.Windows.Forms.MaskedTextBox
    Friend WithEvents BSWare As System.Windows.Forms.BindingSource
    Friend WithEvents BSSeller As System.Windows.Forms.BindingSource
    Friend WithEvents BSBuyer As System.Windows.Forms.BindingSource

End Class
