<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCUser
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCUser))
        Dim GridViewTextBoxColumn1 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn2 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn3 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn4 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn5 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn6 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewCheckBoxColumn1 As Telerik.WinControls.UI.GridViewCheckBoxColumn = New Telerik.WinControls.UI.GridViewCheckBoxColumn()
        Dim GridViewCheckBoxColumn2 As Telerik.WinControls.UI.GridViewCheckBoxColumn = New Telerik.WinControls.UI.GridViewCheckBoxColumn()
        Dim GridViewCheckBoxColumn3 As Telerik.WinControls.UI.GridViewCheckBoxColumn = New Telerik.WinControls.UI.GridViewCheckBoxColumn()
        Dim GridViewCheckBoxColumn4 As Telerik.WinControls.UI.GridViewCheckBoxColumn = New Telerik.WinControls.UI.GridViewCheckBoxColumn()
        Dim GridViewCheckBoxColumn5 As Telerik.WinControls.UI.GridViewCheckBoxColumn = New Telerik.WinControls.UI.GridViewCheckBoxColumn()
        Dim GridViewCheckBoxColumn6 As Telerik.WinControls.UI.GridViewCheckBoxColumn = New Telerik.WinControls.UI.GridViewCheckBoxColumn()
        Dim GridViewCheckBoxColumn7 As Telerik.WinControls.UI.GridViewCheckBoxColumn = New Telerik.WinControls.UI.GridViewCheckBoxColumn()
        Dim GridViewCheckBoxColumn8 As Telerik.WinControls.UI.GridViewCheckBoxColumn = New Telerik.WinControls.UI.GridViewCheckBoxColumn()
        Dim GridViewCheckBoxColumn9 As Telerik.WinControls.UI.GridViewCheckBoxColumn = New Telerik.WinControls.UI.GridViewCheckBoxColumn()
        Dim GridViewCheckBoxColumn10 As Telerik.WinControls.UI.GridViewCheckBoxColumn = New Telerik.WinControls.UI.GridViewCheckBoxColumn()
        Dim GridViewCheckBoxColumn11 As Telerik.WinControls.UI.GridViewCheckBoxColumn = New Telerik.WinControls.UI.GridViewCheckBoxColumn()
        Dim GridViewCheckBoxColumn12 As Telerik.WinControls.UI.GridViewCheckBoxColumn = New Telerik.WinControls.UI.GridViewCheckBoxColumn()
        Dim GridViewCheckBoxColumn13 As Telerik.WinControls.UI.GridViewCheckBoxColumn = New Telerik.WinControls.UI.GridViewCheckBoxColumn()
        Dim GridViewTextBoxColumn7 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.CBXEditSMS = New System.Windows.Forms.CheckBox()
        Me.CBXDeleteBaseInformation = New System.Windows.Forms.CheckBox()
        Me.CBXEditLp = New System.Windows.Forms.CheckBox()
        Me.CBXEditBaseInformation = New System.Windows.Forms.CheckBox()
        Me.CBXManualWeight = New System.Windows.Forms.CheckBox()
        Me.CBXDeleteReceipt = New System.Windows.Forms.CheckBox()
        Me.CBXEditSeting = New System.Windows.Forms.CheckBox()
        Me.CBXEditFinancial = New System.Windows.Forms.CheckBox()
        Me.CBXEditSecondWeight = New System.Windows.Forms.CheckBox()
        Me.CBXEditFirstWeight = New System.Windows.Forms.CheckBox()
        Me.CBXEditReceipt = New System.Windows.Forms.CheckBox()
        Me.CBXEditDateSerial = New System.Windows.Forms.CheckBox()
        Me.CBXSmsEnable = New System.Windows.Forms.CheckBox()
        Me.TXBUser = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TXBPass = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TXBMobile = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TXBPhone = New System.Windows.Forms.TextBox()
        Me.TXBAddress = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BTXCancel = New DevComponents.DotNetBar.ButtonX()
        Me.BTXExit = New DevComponents.DotNetBar.ButtonX()
        Me.BTXSave = New DevComponents.DotNetBar.ButtonX()
        Me.BTXNew = New DevComponents.DotNetBar.ButtonX()
        Me.BTXEdit = New DevComponents.DotNetBar.ButtonX()
        Me.BTXDelete = New DevComponents.DotNetBar.ButtonX()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ErrorMessage = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.RGVWare = New Telerik.WinControls.UI.RadGridView()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.ErrorMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.RGVWare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RGVWare.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.GroupBox1, 10)
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel2)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(3, 381)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.GroupBox1, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(588, 253)
        Me.GroupBox1.TabIndex = 81
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " مجوز ها   "
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.Controls.Add(Me.CBXEditSMS, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.CBXDeleteBaseInformation, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.CBXEditLp, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.CBXEditBaseInformation, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.CBXManualWeight, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.CBXDeleteReceipt, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.CBXEditSeting, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.CBXEditFinancial, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.CBXEditSecondWeight, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.CBXEditFirstWeight, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.CBXEditReceipt, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.CBXEditDateSerial, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.CBXSmsEnable, 2, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 34)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 6
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(582, 216)
        Me.TableLayoutPanel2.TabIndex = 24
        '
        'CBXEditSMS
        '
        Me.CBXEditSMS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXEditSMS.Enabled = False
        Me.CBXEditSMS.Font = New System.Drawing.Font("B Mitra", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXEditSMS.ForeColor = System.Drawing.Color.Black
        Me.CBXEditSMS.Location = New System.Drawing.Point(197, 177)
        Me.CBXEditSMS.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXEditSMS.Name = "CBXEditSMS"
        Me.CBXEditSMS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXEditSMS.Size = New System.Drawing.Size(188, 37)
        Me.CBXEditSMS.TabIndex = 22
        Me.CBXEditSMS.TabStop = False
        Me.CBXEditSMS.Text = "مشاهده منوی پیامک"
        Me.CBXEditSMS.UseVisualStyleBackColor = True
        '
        'CBXDeleteBaseInformation
        '
        Me.CBXDeleteBaseInformation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXDeleteBaseInformation.Enabled = False
        Me.CBXDeleteBaseInformation.Font = New System.Drawing.Font("B Mitra", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXDeleteBaseInformation.ForeColor = System.Drawing.Color.Black
        Me.CBXDeleteBaseInformation.Location = New System.Drawing.Point(197, 107)
        Me.CBXDeleteBaseInformation.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXDeleteBaseInformation.Name = "CBXDeleteBaseInformation"
        Me.CBXDeleteBaseInformation.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXDeleteBaseInformation.Size = New System.Drawing.Size(188, 31)
        Me.CBXDeleteBaseInformation.TabIndex = 20
        Me.CBXDeleteBaseInformation.TabStop = False
        Me.CBXDeleteBaseInformation.Text = "حذف اطلاعات پایه"
        Me.CBXDeleteBaseInformation.UseVisualStyleBackColor = True
        '
        'CBXEditLp
        '
        Me.CBXEditLp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXEditLp.Enabled = False
        Me.CBXEditLp.Font = New System.Drawing.Font("B Mitra", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXEditLp.ForeColor = System.Drawing.Color.Black
        Me.CBXEditLp.Location = New System.Drawing.Point(391, 37)
        Me.CBXEditLp.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXEditLp.Name = "CBXEditLp"
        Me.CBXEditLp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXEditLp.Size = New System.Drawing.Size(188, 31)
        Me.CBXEditLp.TabIndex = 12
        Me.CBXEditLp.TabStop = False
        Me.CBXEditLp.Text = "ویرایش پلاک"
        Me.CBXEditLp.UseVisualStyleBackColor = True
        '
        'CBXEditBaseInformation
        '
        Me.CBXEditBaseInformation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXEditBaseInformation.Enabled = False
        Me.CBXEditBaseInformation.Font = New System.Drawing.Font("B Mitra", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXEditBaseInformation.ForeColor = System.Drawing.Color.Black
        Me.CBXEditBaseInformation.Location = New System.Drawing.Point(197, 72)
        Me.CBXEditBaseInformation.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXEditBaseInformation.Name = "CBXEditBaseInformation"
        Me.CBXEditBaseInformation.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXEditBaseInformation.Size = New System.Drawing.Size(188, 31)
        Me.CBXEditBaseInformation.TabIndex = 19
        Me.CBXEditBaseInformation.TabStop = False
        Me.CBXEditBaseInformation.Text = "ویرایش اطلاعات پایه"
        Me.CBXEditBaseInformation.UseVisualStyleBackColor = True
        '
        'CBXManualWeight
        '
        Me.CBXManualWeight.Enabled = False
        Me.CBXManualWeight.Font = New System.Drawing.Font("B Mitra", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXManualWeight.ForeColor = System.Drawing.Color.Black
        Me.CBXManualWeight.Location = New System.Drawing.Point(198, 2)
        Me.CBXManualWeight.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXManualWeight.Name = "CBXManualWeight"
        Me.CBXManualWeight.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXManualWeight.Size = New System.Drawing.Size(187, 31)
        Me.CBXManualWeight.TabIndex = 17
        Me.CBXManualWeight.TabStop = False
        Me.CBXManualWeight.Text = "ثبت دستی وزن"
        Me.CBXManualWeight.UseVisualStyleBackColor = True
        '
        'CBXDeleteReceipt
        '
        Me.CBXDeleteReceipt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXDeleteReceipt.Enabled = False
        Me.CBXDeleteReceipt.Font = New System.Drawing.Font("B Mitra", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXDeleteReceipt.ForeColor = System.Drawing.Color.Black
        Me.CBXDeleteReceipt.Location = New System.Drawing.Point(197, 37)
        Me.CBXDeleteReceipt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXDeleteReceipt.Name = "CBXDeleteReceipt"
        Me.CBXDeleteReceipt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXDeleteReceipt.Size = New System.Drawing.Size(188, 31)
        Me.CBXDeleteReceipt.TabIndex = 18
        Me.CBXDeleteReceipt.TabStop = False
        Me.CBXDeleteReceipt.Text = "حذف قبض"
        Me.CBXDeleteReceipt.UseVisualStyleBackColor = True
        '
        'CBXEditSeting
        '
        Me.CBXEditSeting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXEditSeting.Enabled = False
        Me.CBXEditSeting.Font = New System.Drawing.Font("B Mitra", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXEditSeting.ForeColor = System.Drawing.Color.Black
        Me.CBXEditSeting.Location = New System.Drawing.Point(391, 2)
        Me.CBXEditSeting.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXEditSeting.Name = "CBXEditSeting"
        Me.CBXEditSeting.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXEditSeting.Size = New System.Drawing.Size(188, 31)
        Me.CBXEditSeting.TabIndex = 21
        Me.CBXEditSeting.TabStop = False
        Me.CBXEditSeting.Text = "دسترسی به کلیه تنظیمات"
        Me.CBXEditSeting.UseVisualStyleBackColor = True
        '
        'CBXEditFinancial
        '
        Me.CBXEditFinancial.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXEditFinancial.Enabled = False
        Me.CBXEditFinancial.Font = New System.Drawing.Font("B Mitra", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXEditFinancial.ForeColor = System.Drawing.Color.Black
        Me.CBXEditFinancial.Location = New System.Drawing.Point(197, 142)
        Me.CBXEditFinancial.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXEditFinancial.Name = "CBXEditFinancial"
        Me.CBXEditFinancial.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXEditFinancial.Size = New System.Drawing.Size(188, 31)
        Me.CBXEditFinancial.TabIndex = 23
        Me.CBXEditFinancial.TabStop = False
        Me.CBXEditFinancial.Text = "مشاهده صندوق"
        Me.CBXEditFinancial.UseVisualStyleBackColor = True
        '
        'CBXEditSecondWeight
        '
        Me.CBXEditSecondWeight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXEditSecondWeight.Enabled = False
        Me.CBXEditSecondWeight.Font = New System.Drawing.Font("B Mitra", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXEditSecondWeight.ForeColor = System.Drawing.Color.Black
        Me.CBXEditSecondWeight.Location = New System.Drawing.Point(391, 177)
        Me.CBXEditSecondWeight.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXEditSecondWeight.Name = "CBXEditSecondWeight"
        Me.CBXEditSecondWeight.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXEditSecondWeight.Size = New System.Drawing.Size(188, 37)
        Me.CBXEditSecondWeight.TabIndex = 16
        Me.CBXEditSecondWeight.TabStop = False
        Me.CBXEditSecondWeight.Text = "ویرایش توزین دوم"
        Me.CBXEditSecondWeight.UseVisualStyleBackColor = True
        '
        'CBXEditFirstWeight
        '
        Me.CBXEditFirstWeight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXEditFirstWeight.Enabled = False
        Me.CBXEditFirstWeight.Font = New System.Drawing.Font("B Mitra", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXEditFirstWeight.ForeColor = System.Drawing.Color.Black
        Me.CBXEditFirstWeight.Location = New System.Drawing.Point(391, 142)
        Me.CBXEditFirstWeight.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXEditFirstWeight.Name = "CBXEditFirstWeight"
        Me.CBXEditFirstWeight.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXEditFirstWeight.Size = New System.Drawing.Size(188, 31)
        Me.CBXEditFirstWeight.TabIndex = 15
        Me.CBXEditFirstWeight.TabStop = False
        Me.CBXEditFirstWeight.Text = "ویرایش توزین اول"
        Me.CBXEditFirstWeight.UseVisualStyleBackColor = True
        '
        'CBXEditReceipt
        '
        Me.CBXEditReceipt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXEditReceipt.Enabled = False
        Me.CBXEditReceipt.Font = New System.Drawing.Font("B Mitra", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXEditReceipt.ForeColor = System.Drawing.Color.Black
        Me.CBXEditReceipt.Location = New System.Drawing.Point(391, 107)
        Me.CBXEditReceipt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXEditReceipt.Name = "CBXEditReceipt"
        Me.CBXEditReceipt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXEditReceipt.Size = New System.Drawing.Size(188, 31)
        Me.CBXEditReceipt.TabIndex = 14
        Me.CBXEditReceipt.TabStop = False
        Me.CBXEditReceipt.Text = "ویرایش اطلاعات قبض"
        Me.CBXEditReceipt.UseVisualStyleBackColor = True
        '
        'CBXEditDateSerial
        '
        Me.CBXEditDateSerial.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXEditDateSerial.Enabled = False
        Me.CBXEditDateSerial.Font = New System.Drawing.Font("B Mitra", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXEditDateSerial.ForeColor = System.Drawing.Color.Black
        Me.CBXEditDateSerial.Location = New System.Drawing.Point(391, 72)
        Me.CBXEditDateSerial.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXEditDateSerial.Name = "CBXEditDateSerial"
        Me.CBXEditDateSerial.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXEditDateSerial.Size = New System.Drawing.Size(188, 31)
        Me.CBXEditDateSerial.TabIndex = 13
        Me.CBXEditDateSerial.TabStop = False
        Me.CBXEditDateSerial.Text = "ویرایش شماره و تاریخ قبض"
        Me.CBXEditDateSerial.UseVisualStyleBackColor = True
        '
        'CBXSmsEnable
        '
        Me.CBXSmsEnable.Enabled = False
        Me.CBXSmsEnable.Font = New System.Drawing.Font("B Mitra", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXSmsEnable.ForeColor = System.Drawing.Color.Black
        Me.CBXSmsEnable.Location = New System.Drawing.Point(4, 2)
        Me.CBXSmsEnable.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXSmsEnable.Name = "CBXSmsEnable"
        Me.CBXSmsEnable.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXSmsEnable.Size = New System.Drawing.Size(187, 31)
        Me.CBXSmsEnable.TabIndex = 17
        Me.CBXSmsEnable.TabStop = False
        Me.CBXSmsEnable.Text = "فعالسازی پیامک"
        Me.CBXSmsEnable.UseVisualStyleBackColor = True
        '
        'TXBUser
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBUser, 8)
        Me.TXBUser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBUser.Enabled = False
        Me.TXBUser.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBUser.Location = New System.Drawing.Point(3, 128)
        Me.TXBUser.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBUser.MaxLength = 50
        Me.TXBUser.Name = "TXBUser"
        Me.TXBUser.Size = New System.Drawing.Size(472, 43)
        Me.TXBUser.TabIndex = 6
        '
        'Label1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label1, 2)
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(481, 126)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(110, 63)
        Me.Label1.TabIndex = 64
        Me.Label1.Text = "نام کاربر :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBPass
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBPass, 3)
        Me.TXBPass.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBPass.Enabled = False
        Me.TXBPass.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBPass.Location = New System.Drawing.Point(307, 191)
        Me.TXBPass.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBPass.MaxLength = 25
        Me.TXBPass.Name = "TXBPass"
        Me.TXBPass.Size = New System.Drawing.Size(168, 43)
        Me.TXBPass.TabIndex = 7
        '
        'Label3
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label3, 2)
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(481, 189)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(110, 63)
        Me.Label3.TabIndex = 66
        Me.Label3.Text = "رمز عبور :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBMobile
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBMobile, 4)
        Me.TXBMobile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBMobile.Enabled = False
        Me.TXBMobile.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBMobile.Location = New System.Drawing.Point(249, 254)
        Me.TXBMobile.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBMobile.MaxLength = 11
        Me.TXBMobile.Name = "TXBMobile"
        Me.TXBMobile.Size = New System.Drawing.Size(226, 43)
        Me.TXBMobile.TabIndex = 9
        '
        'Label4
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label4, 2)
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(481, 252)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(110, 63)
        Me.Label4.TabIndex = 68
        Me.Label4.Text = "موبایل :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label6, 2)
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(481, 315)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(110, 63)
        Me.Label6.TabIndex = 72
        Me.Label6.Text = "آدرس :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBPhone
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBPhone, 3)
        Me.TXBPhone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBPhone.Enabled = False
        Me.TXBPhone.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBPhone.Location = New System.Drawing.Point(3, 191)
        Me.TXBPhone.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBPhone.MaxLength = 11
        Me.TXBPhone.Name = "TXBPhone"
        Me.TXBPhone.Size = New System.Drawing.Size(182, 43)
        Me.TXBPhone.TabIndex = 8
        '
        'TXBAddress
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBAddress, 8)
        Me.TXBAddress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBAddress.Enabled = False
        Me.TXBAddress.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBAddress.Location = New System.Drawing.Point(3, 317)
        Me.TXBAddress.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBAddress.MaxLength = 150
        Me.TXBAddress.Name = "TXBAddress"
        Me.TXBAddress.Size = New System.Drawing.Size(472, 43)
        Me.TXBAddress.TabIndex = 10
        '
        'Label5
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label5, 2)
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(191, 189)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(110, 63)
        Me.Label5.TabIndex = 70
        Me.Label5.Text = "تلفن :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.BTXCancel.Location = New System.Drawing.Point(133, 2)
        Me.BTXCancel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXCancel.Name = "BTXCancel"
        Me.BTXCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXCancel.Size = New System.Drawing.Size(110, 59)
        Me.BTXCancel.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.BTXCancel.TabIndex = 4
        Me.BTXCancel.Text = "انصراف"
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
        Me.BTXExit.Size = New System.Drawing.Size(124, 59)
        Me.BTXExit.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.BTXExit.TabIndex = 5
        Me.BTXExit.Text = "بازگشت"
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
        Me.BTXSave.Location = New System.Drawing.Point(249, 2)
        Me.BTXSave.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXSave.Name = "BTXSave"
        Me.BTXSave.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXSave.Size = New System.Drawing.Size(110, 59)
        Me.BTXSave.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.BTXSave.TabIndex = 3
        Me.BTXSave.Text = "ثبت"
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
        Me.BTXNew.Location = New System.Drawing.Point(597, 2)
        Me.BTXNew.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXNew.Name = "BTXNew"
        Me.BTXNew.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXNew.Size = New System.Drawing.Size(110, 59)
        Me.BTXNew.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.BTXNew.TabIndex = 0
        Me.BTXNew.Text = "جدید"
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
        Me.BTXEdit.Location = New System.Drawing.Point(481, 2)
        Me.BTXEdit.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXEdit.Name = "BTXEdit"
        Me.BTXEdit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXEdit.Size = New System.Drawing.Size(110, 59)
        Me.BTXEdit.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.BTXEdit.TabIndex = 1
        Me.BTXEdit.Text = "ویرایش"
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
        Me.BTXDelete.Location = New System.Drawing.Point(365, 2)
        Me.BTXDelete.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXDelete.Name = "BTXDelete"
        Me.BTXDelete.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXDelete.Size = New System.Drawing.Size(110, 59)
        Me.BTXDelete.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.BTXDelete.TabIndex = 2
        Me.BTXDelete.Text = "حذف"
        '
        'Label2
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label2, 5)
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("B Mitra", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(887, 3)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(3)
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(284, 57)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "مدیریت کاربران"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.TableLayoutPanel1.Controls.Add(Me.RGVWare, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXCancel, 16, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXSave, 14, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBUser, 12, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBAddress, 12, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBPass, 12, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 10, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXNew, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXExit, 18, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXDelete, 12, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 10, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXEdit, 10, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 10, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 10, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 15, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBMobile, 12, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox1, 10, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBPhone, 17, 3)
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
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1174, 637)
        Me.TableLayoutPanel1.TabIndex = 92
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
        Me.RGVWare.Location = New System.Drawing.Point(597, 65)
        Me.RGVWare.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        '
        '
        '
        Me.RGVWare.MasterTemplate.AllowAddNewRow = False
        GridViewTextBoxColumn1.EnableExpressionEditor = False
        GridViewTextBoxColumn1.FieldName = "IDUser"
        GridViewTextBoxColumn1.FormatString = ""
        GridViewTextBoxColumn1.HeaderText = "کد"
        GridViewTextBoxColumn1.Name = "IDUser"
        GridViewTextBoxColumn1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn1.Width = 69
        GridViewTextBoxColumn2.EnableExpressionEditor = False
        GridViewTextBoxColumn2.FieldName = "UserName"
        GridViewTextBoxColumn2.FormatString = ""
        GridViewTextBoxColumn2.HeaderText = "نام کاربر"
        GridViewTextBoxColumn2.Name = "UserName"
        GridViewTextBoxColumn2.Width = 216
        GridViewTextBoxColumn3.EnableExpressionEditor = False
        GridViewTextBoxColumn3.FieldName = "UserPass"
        GridViewTextBoxColumn3.HeaderText = "رمز عبور"
        GridViewTextBoxColumn3.IsVisible = False
        GridViewTextBoxColumn3.Name = "UserPass"
        GridViewTextBoxColumn3.Width = 179
        GridViewTextBoxColumn4.EnableExpressionEditor = False
        GridViewTextBoxColumn4.FieldName = "UserMobile"
        GridViewTextBoxColumn4.FormatString = ""
        GridViewTextBoxColumn4.HeaderText = "موبایل"
        GridViewTextBoxColumn4.Name = "UserMobile"
        GridViewTextBoxColumn4.Width = 162
        GridViewTextBoxColumn5.EnableExpressionEditor = False
        GridViewTextBoxColumn5.FieldName = "UserPhone"
        GridViewTextBoxColumn5.FormatString = ""
        GridViewTextBoxColumn5.HeaderText = "تلفن ثابت"
        GridViewTextBoxColumn5.Name = "UserPhone"
        GridViewTextBoxColumn5.Width = 162
        GridViewTextBoxColumn6.EnableExpressionEditor = False
        GridViewTextBoxColumn6.FieldName = "UserAddress"
        GridViewTextBoxColumn6.FormatString = ""
        GridViewTextBoxColumn6.HeaderText = "آدرس"
        GridViewTextBoxColumn6.Name = "UserAddress"
        GridViewTextBoxColumn6.Width = 417
        GridViewCheckBoxColumn1.EnableExpressionEditor = False
        GridViewCheckBoxColumn1.FieldName = "UserSmsEn"
        GridViewCheckBoxColumn1.HeaderText = "فعالسازی پیامک"
        GridViewCheckBoxColumn1.MinWidth = 20
        GridViewCheckBoxColumn1.Name = "UserSmsEn"
        GridViewCheckBoxColumn1.Width = 156
        GridViewCheckBoxColumn2.EnableExpressionEditor = False
        GridViewCheckBoxColumn2.FieldName = "EditLPNumber"
        GridViewCheckBoxColumn2.HeaderText = "مجوز ویرایش پلاک"
        GridViewCheckBoxColumn2.MinWidth = 20
        GridViewCheckBoxColumn2.Name = "EditLPNumber"
        GridViewCheckBoxColumn2.Width = 201
        GridViewCheckBoxColumn3.EnableExpressionEditor = False
        GridViewCheckBoxColumn3.FieldName = "EditDateReceiptNumber"
        GridViewCheckBoxColumn3.HeaderText = "مجوز ویرایش شماره قبض و تاریخ"
        GridViewCheckBoxColumn3.MinWidth = 20
        GridViewCheckBoxColumn3.Name = "EditDateReceiptNumber"
        GridViewCheckBoxColumn3.Width = 316
        GridViewCheckBoxColumn4.EnableExpressionEditor = False
        GridViewCheckBoxColumn4.FieldName = "EditRecordGeneralData"
        GridViewCheckBoxColumn4.HeaderText = "مجوز ویرایش اطلاعات قبض"
        GridViewCheckBoxColumn4.MinWidth = 20
        GridViewCheckBoxColumn4.Name = "EditRecordGeneralData"
        GridViewCheckBoxColumn4.Width = 275
        GridViewCheckBoxColumn5.EnableExpressionEditor = False
        GridViewCheckBoxColumn5.FieldName = "EditFirtstWeight"
        GridViewCheckBoxColumn5.HeaderText = "مجوز ویرایش توزین اول"
        GridViewCheckBoxColumn5.MinWidth = 20
        GridViewCheckBoxColumn5.Name = "EditFirtstWeight"
        GridViewCheckBoxColumn5.Width = 238
        GridViewCheckBoxColumn6.EnableExpressionEditor = False
        GridViewCheckBoxColumn6.FieldName = "EditSecondWeight"
        GridViewCheckBoxColumn6.HeaderText = "مجوز ویرایش توزین دوم"
        GridViewCheckBoxColumn6.MinWidth = 20
        GridViewCheckBoxColumn6.Name = "EditSecondWeight"
        GridViewCheckBoxColumn6.Width = 225
        GridViewCheckBoxColumn7.EnableExpressionEditor = False
        GridViewCheckBoxColumn7.FieldName = "EnterManualWeight"
        GridViewCheckBoxColumn7.HeaderText = "مجوز ورود وزن دستی"
        GridViewCheckBoxColumn7.MinWidth = 20
        GridViewCheckBoxColumn7.Name = "EnterManualWeight"
        GridViewCheckBoxColumn7.Width = 203
        GridViewCheckBoxColumn8.EnableExpressionEditor = False
        GridViewCheckBoxColumn8.FieldName = "DeletRecord"
        GridViewCheckBoxColumn8.HeaderText = "مجوز حذف قبض"
        GridViewCheckBoxColumn8.MinWidth = 20
        GridViewCheckBoxColumn8.Name = "DeletRecord"
        GridViewCheckBoxColumn8.Width = 182
        GridViewCheckBoxColumn9.EnableExpressionEditor = False
        GridViewCheckBoxColumn9.FieldName = "EditBasicData"
        GridViewCheckBoxColumn9.HeaderText = "مجوز ویرایش اطلاعات پایه"
        GridViewCheckBoxColumn9.MinWidth = 20
        GridViewCheckBoxColumn9.Name = "EditBasicData"
        GridViewCheckBoxColumn9.Width = 261
        GridViewCheckBoxColumn10.EnableExpressionEditor = False
        GridViewCheckBoxColumn10.FieldName = "DeleteBasicData"
        GridViewCheckBoxColumn10.HeaderText = "مجوز حذف اطلاعات پایه"
        GridViewCheckBoxColumn10.MinWidth = 20
        GridViewCheckBoxColumn10.Name = "DeleteBasicData"
        GridViewCheckBoxColumn10.Width = 240
        GridViewCheckBoxColumn11.EnableExpressionEditor = False
        GridViewCheckBoxColumn11.FieldName = "EditSeting"
        GridViewCheckBoxColumn11.HeaderText = "مجوز ویرایش تنظیمات"
        GridViewCheckBoxColumn11.MinWidth = 20
        GridViewCheckBoxColumn11.Name = "EditSeting"
        GridViewCheckBoxColumn11.Width = 215
        GridViewCheckBoxColumn12.EnableExpressionEditor = False
        GridViewCheckBoxColumn12.FieldName = "EditSMS"
        GridViewCheckBoxColumn12.HeaderText = "مجوز ویراش منوی پیامک"
        GridViewCheckBoxColumn12.MinWidth = 20
        GridViewCheckBoxColumn12.Name = "EditSMS"
        GridViewCheckBoxColumn12.Width = 243
        GridViewCheckBoxColumn13.EnableExpressionEditor = False
        GridViewCheckBoxColumn13.FieldName = "EditFinancial"
        GridViewCheckBoxColumn13.HeaderText = "مجوز ویرایش صندوق"
        GridViewCheckBoxColumn13.MinWidth = 20
        GridViewCheckBoxColumn13.Name = "EditFinancial"
        GridViewCheckBoxColumn13.Width = 200
        GridViewTextBoxColumn7.FieldName = "SmsEnable"
        GridViewTextBoxColumn7.HeaderText = "فعالسازی پیامک"
        GridViewTextBoxColumn7.Name = "SmsEnable"
        Me.RGVWare.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewTextBoxColumn1, GridViewTextBoxColumn2, GridViewTextBoxColumn3, GridViewTextBoxColumn4, GridViewTextBoxColumn5, GridViewTextBoxColumn6, GridViewCheckBoxColumn1, GridViewCheckBoxColumn2, GridViewCheckBoxColumn3, GridViewCheckBoxColumn4, GridViewCheckBoxColumn5, GridViewCheckBoxColumn6, GridViewCheckBoxColumn7, GridViewCheckBoxColumn8, GridViewCheckBoxColumn9, GridViewCheckBoxColumn10, GridViewCheckBoxColumn11, GridViewCheckBoxColumn12, GridViewCheckBoxColumn13, GridViewTextBoxColumn7})
        Me.RGVWare.MasterTemplate.EnableFiltering = True
        Me.RGVWare.Name = "RGVWare"
        Me.RGVWare.ReadOnly = True
        Me.RGVWare.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.RGVWare, 9)
        Me.RGVWare.ShowGroupPanel = False
        Me.RGVWare.Size = New System.Drawing.Size(574, 570)
        Me.RGVWare.TabIndex = 85
        Me.RGVWare.Text = "RadGridView2"
        '
        'UCUser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "UCUser"
        Me.Size = New System.Drawing.Size(1174, 637)
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.ErrorMessage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.RGVWare.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RGVWare, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TXBUser As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TXBPass As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TXBMobile As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TXBPhone As System.Windows.Forms.TextBox
    Friend WithEvents TXBAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents BTXCancel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXNew As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXEdit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXDelete As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CBXEditLp As System.Windows.Forms.CheckBox
    Friend WithEvents CBXEditSeting As System.Windows.Forms.CheckBox
    Friend WithEvents CBXEditFirstWeight As System.Windows.Forms.CheckBox
    Friend WithEvents CBXEditDateSerial As System.Windows.Forms.CheckBox
    Friend WithEvents CBXEditFinancial As System.Windows.Forms.CheckBox
    Friend WithEvents CBXEditSMS As System.Windows.Forms.CheckBox
    Friend WithEvents CBXEditBaseInformation As System.Windows.Forms.CheckBox
    Friend WithEvents CBXManualWeight As System.Windows.Forms.CheckBox
    Friend WithEvents CBXDeleteBaseInformation As System.Windows.Forms.CheckBox
    Friend WithEvents CBXEditSecondWeight As System.Windows.Forms.CheckBox
    Friend WithEvents CBXDeleteReceipt As System.Windows.Forms.CheckBox
    Friend WithEvents CBXEditReceipt As System.Windows.Forms.CheckBox
    Friend WithEvents ErrorMessage As System.Windows.Forms.ErrorProvider
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RGVWare As Telerik.WinControls.UI.RadGridView
    Friend WithEvents CBXSmsEnable As System.Windows.Forms.CheckBox

End Class
