<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCDriver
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
        Dim ID As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim PersonName As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim PersonMobile As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim PersonPhone As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim PersonAddress As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim PersonSmsEN As Telerik.WinControls.UI.GridViewCheckBoxColumn = New Telerik.WinControls.UI.GridViewCheckBoxColumn()
        Dim PersonTypeCode As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim PersonTypeName As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim Tbl_ReceiptData As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim Tbl_ReceiptData1 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim Tbl_ReceiptData2 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCDriver))
        Me.CBXSmsEn = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TXBAddress = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TXBPhone = New System.Windows.Forms.TextBox()
        Me.TXBMobile = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TXBName = New System.Windows.Forms.TextBox()
        Me.BTXCancel = New DevComponents.DotNetBar.ButtonX()
        Me.BTXExit = New DevComponents.DotNetBar.ButtonX()
        Me.BTXSave = New DevComponents.DotNetBar.ButtonX()
        Me.BTXNew = New DevComponents.DotNetBar.ButtonX()
        Me.BTXEdit = New DevComponents.DotNetBar.ButtonX()
        Me.BTXDelete = New DevComponents.DotNetBar.ButtonX()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RGVWare = New Telerik.WinControls.UI.RadGridView()
        Me.BSDriver = New System.Windows.Forms.BindingSource(Me.components)
        Me.ErrorMessage = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        CType(Me.RGVWare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RGVWare.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSDriver, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CBXSmsEn
        '
        Me.CBXSmsEn.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXSmsEn, 4)
        Me.CBXSmsEn.Dock = System.Windows.Forms.DockStyle.Top
        Me.CBXSmsEn.Enabled = False
        Me.CBXSmsEn.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXSmsEn.Location = New System.Drawing.Point(3, 231)
        Me.CBXSmsEn.Name = "CBXSmsEn"
        Me.CBXSmsEn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXSmsEn.Size = New System.Drawing.Size(240, 34)
        Me.CBXSmsEn.TabIndex = 0
        Me.CBXSmsEn.Text = "فعال سازی ارسال پیامک راننده"
        Me.CBXSmsEn.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label5, 2)
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(485, 380)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(112, 76)
        Me.Label5.TabIndex = 62
        Me.Label5.Text = "آدرس :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBAddress
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBAddress, 7)
        Me.TXBAddress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBAddress.Enabled = False
        Me.TXBAddress.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBAddress.Location = New System.Drawing.Point(72, 382)
        Me.TXBAddress.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBAddress.MaxLength = 150
        Me.TXBAddress.Name = "TXBAddress"
        Me.TXBAddress.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBAddress.Size = New System.Drawing.Size(407, 43)
        Me.TXBAddress.TabIndex = 4
        '
        'Label4
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label4, 2)
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(485, 304)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(112, 76)
        Me.Label4.TabIndex = 60
        Me.Label4.Text = "تلفن ثابت :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label3, 2)
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(485, 228)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(112, 76)
        Me.Label3.TabIndex = 58
        Me.Label3.Text = "موبایل  :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBPhone
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBPhone, 4)
        Me.TXBPhone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBPhone.Enabled = False
        Me.TXBPhone.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBPhone.Location = New System.Drawing.Point(249, 306)
        Me.TXBPhone.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBPhone.MaxLength = 11
        Me.TXBPhone.Name = "TXBPhone"
        Me.TXBPhone.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBPhone.Size = New System.Drawing.Size(230, 43)
        Me.TXBPhone.TabIndex = 3
        '
        'TXBMobile
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBMobile, 4)
        Me.TXBMobile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBMobile.Enabled = False
        Me.TXBMobile.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBMobile.Location = New System.Drawing.Point(249, 230)
        Me.TXBMobile.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBMobile.MaxLength = 11
        Me.TXBMobile.Name = "TXBMobile"
        Me.TXBMobile.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBMobile.Size = New System.Drawing.Size(230, 43)
        Me.TXBMobile.TabIndex = 2
        '
        'Label2
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label2, 2)
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(485, 152)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(112, 76)
        Me.Label2.TabIndex = 56
        Me.Label2.Text = "نام راننده :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBName
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBName, 5)
        Me.TXBName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBName.Enabled = False
        Me.TXBName.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBName.Location = New System.Drawing.Point(190, 154)
        Me.TXBName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBName.MaxLength = 50
        Me.TXBName.Name = "TXBName"
        Me.TXBName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBName.Size = New System.Drawing.Size(289, 43)
        Me.TXBName.TabIndex = 1
        '
        'BTXCancel
        '
        Me.BTXCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXCancel.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.TableLayoutPanel1.SetColumnSpan(Me.BTXCancel, 2)
        Me.BTXCancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXCancel.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXCancel.Image = CType(resources.GetObject("BTXCancel.Image"), System.Drawing.Image)
        Me.BTXCancel.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXCancel.Location = New System.Drawing.Point(131, 2)
        Me.BTXCancel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXCancel.Name = "BTXCancel"
        Me.BTXCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXCancel.Size = New System.Drawing.Size(112, 72)
        Me.BTXCancel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXCancel.TabIndex = 9
        Me.BTXCancel.Text = "انصراف"
        '
        'BTXExit
        '
        Me.BTXExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXExit.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.TableLayoutPanel1.SetColumnSpan(Me.BTXExit, 2)
        Me.BTXExit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXExit.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXExit.Image = CType(resources.GetObject("BTXExit.Image"), System.Drawing.Image)
        Me.BTXExit.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXExit.Location = New System.Drawing.Point(3, 2)
        Me.BTXExit.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXExit.Name = "BTXExit"
        Me.BTXExit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXExit.Size = New System.Drawing.Size(122, 72)
        Me.BTXExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXExit.TabIndex = 10
        Me.BTXExit.Text = "بازگشت"
        '
        'BTXSave
        '
        Me.BTXSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXSave.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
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
        Me.BTXSave.Size = New System.Drawing.Size(112, 72)
        Me.BTXSave.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXSave.TabIndex = 8
        Me.BTXSave.Text = "ثبت"
        '
        'BTXNew
        '
        Me.BTXNew.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXNew.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.TableLayoutPanel1.SetColumnSpan(Me.BTXNew, 2)
        Me.BTXNew.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXNew.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXNew.Image = CType(resources.GetObject("BTXNew.Image"), System.Drawing.Image)
        Me.BTXNew.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXNew.Location = New System.Drawing.Point(603, 2)
        Me.BTXNew.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXNew.Name = "BTXNew"
        Me.BTXNew.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXNew.Size = New System.Drawing.Size(112, 72)
        Me.BTXNew.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXNew.TabIndex = 5
        Me.BTXNew.Text = "جدید"
        '
        'BTXEdit
        '
        Me.BTXEdit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXEdit.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.TableLayoutPanel1.SetColumnSpan(Me.BTXEdit, 2)
        Me.BTXEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXEdit.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXEdit.Image = CType(resources.GetObject("BTXEdit.Image"), System.Drawing.Image)
        Me.BTXEdit.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXEdit.Location = New System.Drawing.Point(485, 2)
        Me.BTXEdit.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXEdit.Name = "BTXEdit"
        Me.BTXEdit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXEdit.Size = New System.Drawing.Size(112, 72)
        Me.BTXEdit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXEdit.TabIndex = 6
        Me.BTXEdit.Text = "ویرایش"
        '
        'BTXDelete
        '
        Me.BTXDelete.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXDelete.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.TableLayoutPanel1.SetColumnSpan(Me.BTXDelete, 2)
        Me.BTXDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXDelete.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXDelete.Image = CType(resources.GetObject("BTXDelete.Image"), System.Drawing.Image)
        Me.BTXDelete.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXDelete.Location = New System.Drawing.Point(367, 2)
        Me.BTXDelete.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXDelete.Name = "BTXDelete"
        Me.BTXDelete.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXDelete.Size = New System.Drawing.Size(112, 72)
        Me.BTXDelete.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXDelete.TabIndex = 7
        Me.BTXDelete.Text = "حذف"
        '
        'Label1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label1, 3)
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("B Mitra", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(1016, 3)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(3)
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(171, 70)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "ثبت راننده"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.RGVWare.Location = New System.Drawing.Point(603, 78)
        Me.RGVWare.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        '
        '
        '
        Me.RGVWare.MasterTemplate.AllowAddNewRow = False
        ID.DataType = GetType(Integer)
        ID.EnableExpressionEditor = False
        ID.FieldName = "ID"
        ID.FormatString = ""
        ID.HeaderText = "کد"
        ID.Name = "ID"
        ID.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        ID.Width = 89
        PersonName.EnableExpressionEditor = False
        PersonName.FieldName = "PersonName"
        PersonName.FormatString = ""
        PersonName.HeaderText = "نام راننده"
        PersonName.Name = "PersonName"
        PersonName.Width = 339
        PersonMobile.EnableExpressionEditor = False
        PersonMobile.FieldName = "PersonMobile"
        PersonMobile.FormatString = ""
        PersonMobile.HeaderText = "موبایل"
        PersonMobile.Name = "PersonMobile"
        PersonMobile.Width = 143
        PersonPhone.EnableExpressionEditor = False
        PersonPhone.FieldName = "PersonPhone"
        PersonPhone.FormatString = ""
        PersonPhone.HeaderText = "تلفن ثابت"
        PersonPhone.Name = "PersonPhone"
        PersonPhone.Width = 142
        PersonAddress.EnableExpressionEditor = False
        PersonAddress.FieldName = "PersonAddress"
        PersonAddress.FormatString = ""
        PersonAddress.HeaderText = "آدرس"
        PersonAddress.Name = "PersonAddress"
        PersonAddress.Width = 432
        PersonSmsEN.DataType = GetType(System.Nullable(Of Boolean))
        PersonSmsEN.EnableExpressionEditor = False
        PersonSmsEN.FieldName = "PersonSmsEN"
        PersonSmsEN.HeaderText = "فعالسازی پیامک"
        PersonSmsEN.MinWidth = 20
        PersonSmsEN.Name = "PersonSmsEN"
        PersonSmsEN.Width = 139
        PersonTypeCode.DataType = GetType(Integer)
        PersonTypeCode.EnableExpressionEditor = False
        PersonTypeCode.FieldName = "PersonTypeCode"
        PersonTypeCode.HeaderText = "کد عنوان شخص"
        PersonTypeCode.IsVisible = False
        PersonTypeCode.Name = "PersonTypeCode"
        PersonTypeCode.Width = 151
        PersonTypeName.EnableExpressionEditor = False
        PersonTypeName.FieldName = "PersonTypeName"
        PersonTypeName.HeaderText = "عنوان شخص"
        PersonTypeName.IsVisible = False
        PersonTypeName.Name = "PersonTypeName"
        PersonTypeName.Width = 143
        Tbl_ReceiptData.DataType = GetType(System.Collections.Generic.ICollection(Of BelneNix.Tbl_ReceiptData))
        Tbl_ReceiptData.FieldName = "Tbl_ReceiptData"
        Tbl_ReceiptData.HeaderText = "Tbl_ReceiptData"
        Tbl_ReceiptData.IsAutoGenerated = True
        Tbl_ReceiptData.Name = "Tbl_ReceiptData"
        Tbl_ReceiptData1.DataType = GetType(System.Collections.Generic.ICollection(Of BelneNix.Tbl_ReceiptData))
        Tbl_ReceiptData1.FieldName = "Tbl_ReceiptData1"
        Tbl_ReceiptData1.HeaderText = "Tbl_ReceiptData1"
        Tbl_ReceiptData1.IsAutoGenerated = True
        Tbl_ReceiptData1.Name = "Tbl_ReceiptData1"
        Tbl_ReceiptData2.DataType = GetType(System.Collections.Generic.ICollection(Of BelneNix.Tbl_ReceiptData))
        Tbl_ReceiptData2.FieldName = "Tbl_ReceiptData2"
        Tbl_ReceiptData2.HeaderText = "Tbl_ReceiptData2"
        Tbl_ReceiptData2.IsAutoGenerated = True
        Tbl_ReceiptData2.Name = "Tbl_ReceiptData2"
        Me.RGVWare.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {ID, PersonName, PersonMobile, PersonPhone, PersonAddress, PersonSmsEN, PersonTypeCode, PersonTypeName, Tbl_ReceiptData, Tbl_ReceiptData1, Tbl_ReceiptData2})
        Me.RGVWare.MasterTemplate.DataSource = Me.BSDriver
        Me.RGVWare.MasterTemplate.EnableFiltering = True
        Me.RGVWare.Name = "RGVWare"
        Me.RGVWare.ReadOnly = True
        Me.RGVWare.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TableLayoutPanel1.SetRowSpan(Me.RGVWare, 9)
        Me.RGVWare.ShowGroupPanel = False
        Me.RGVWare.Size = New System.Drawing.Size(584, 687)
        Me.RGVWare.TabIndex = 46
        Me.RGVWare.Text = "RadGridView2"
        '
        'BSDriver
        '
        Me.BSDriver.DataSource = GetType(BelneNix.Tbl_Person)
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
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 10, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXExit, 18, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXCancel, 16, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXSave, 14, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXNew, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 10, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXDelete, 12, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 10, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXEdit, 10, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 10, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBName, 12, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBMobile, 12, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBPhone, 12, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBAddress, 12, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXSmsEn, 16, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.RGVWare, 0, 1)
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
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1190, 767)
        Me.TableLayoutPanel1.TabIndex = 63
        '
        'UCDriver
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "UCDriver"
        Me.Size = New System.Drawing.Size(1190, 767)
        CType(Me.RGVWare.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RGVWare, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSDriver, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorMessage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents CBXSmsEn As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TXBAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TXBPhone As System.Windows.Forms.TextBox
    Friend WithEvents TXBMobile As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TXBName As System.Windows.Forms.TextBox
    Friend WithEvents BTXCancel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXNew As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXEdit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXDelete As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RGVWare As Telerik.WinControls.UI.RadGridView
    Friend WithEvents ErrorMessage As System.Windows.Forms.ErrorProvider
    Friend WithEvents BSDriver As System.Windows.Forms.BindingSource
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel

End Class
