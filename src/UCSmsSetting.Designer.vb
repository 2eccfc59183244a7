<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCSmsSetting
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BTXSave = New DevComponents.DotNetBar.ButtonX()
        Me.BTXExit = New DevComponents.DotNetBar.ButtonX()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TXBServiceNumber = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TXBServiceUser = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TXBServicePass = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TXBSmsLenght = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TXBStartText = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TXBEndText = New System.Windows.Forms.TextBox()
        Me.CBXSmsSendEn = New System.Windows.Forms.CheckBox()
        Me.CBXSmsSendAuto = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CBXReceiptNumber = New System.Windows.Forms.CheckBox()
        Me.CBXLPNumber = New System.Windows.Forms.CheckBox()
        Me.CBXWare = New System.Windows.Forms.CheckBox()
        Me.CBXSeller = New System.Windows.Forms.CheckBox()
        Me.CBXBuyer = New System.Windows.Forms.CheckBox()
        Me.CBXDriver = New System.Windows.Forms.CheckBox()
        Me.CBXOrigin = New System.Windows.Forms.CheckBox()
        Me.CBXDestination = New System.Windows.Forms.CheckBox()
        Me.CBXOpType = New System.Windows.Forms.CheckBox()
        Me.CBXTruckType = New System.Windows.Forms.CheckBox()
        Me.CBXNetWeight = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label1, 6)
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("B Mitra", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "تنظیمات پیامک"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BTXSave
        '
        Me.BTXSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXSave.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.TableLayoutPanel1.SetColumnSpan(Me.BTXSave, 2)
        Me.BTXSave.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXSave.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXSave.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXSave.Name = "BTXSave"
        Me.BTXSave.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXSave.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXSave.TabIndex = 20
        Me.BTXSave.Text = "ثبت"
        '
        'BTXExit
        '
        Me.BTXExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.TableLayoutPanel1.SetColumnSpan(Me.BTXExit, 2)
        Me.BTXExit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXExit.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXExit.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXExit.Name = "BTXExit"
        Me.BTXExit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXExit.TabIndex = 21
        Me.BTXExit.Text = "بازگشت"
        '
        'Label2
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label2, 3)
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "شماره سرویس :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TXBServiceNumber
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBServiceNumber, 5)
        Me.TXBServiceNumber.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBServiceNumber.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBServiceNumber.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBServiceNumber.MaxLength = 50
        Me.TXBServiceNumber.Name = "TXBServiceNumber"
        Me.TXBServiceNumber.TabIndex = 1
        '
        'Label3
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label3, 3)
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.TabIndex = 42
        Me.Label3.Text = "نام کاربری :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TXBServiceUser
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBServiceUser, 5)
        Me.TXBServiceUser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBServiceUser.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBServiceUser.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBServiceUser.MaxLength = 50
        Me.TXBServiceUser.Name = "TXBServiceUser"
        Me.TXBServiceUser.TabIndex = 2
        '
        'Label4
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label4, 3)
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.TabIndex = 43
        Me.Label4.Text = "رمز عبور :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TXBServicePass
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBServicePass, 5)
        Me.TXBServicePass.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBServicePass.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBServicePass.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBServicePass.MaxLength = 50
        Me.TXBServicePass.Name = "TXBServicePass"
        Me.TXBServicePass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TXBServicePass.TabIndex = 3
        '
        'Label5
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label5, 3)
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.TabIndex = 44
        Me.Label5.Text = "طول پیامک :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TXBSmsLenght
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBSmsLenght, 5)
        Me.TXBSmsLenght.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBSmsLenght.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBSmsLenght.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBSmsLenght.MaxLength = 4
        Me.TXBSmsLenght.Name = "TXBSmsLenght"
        Me.TXBSmsLenght.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TXBSmsLenght.TabIndex = 4
        '
        'Label6
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label6, 4)
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.TabIndex = 45
        Me.Label6.Text = "متن ابتدای پیامک :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TXBStartText
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBStartText, 13)
        Me.TXBStartText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBStartText.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBStartText.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBStartText.MaxLength = 255
        Me.TXBStartText.Name = "TXBStartText"
        Me.TXBStartText.TabIndex = 5
        '
        'Label7
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label7, 4)
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.TabIndex = 46
        Me.Label7.Text = "متن انتهای پیامک :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TXBEndText
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBEndText, 13)
        Me.TXBEndText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBEndText.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBEndText.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBEndText.MaxLength = 255
        Me.TXBEndText.Name = "TXBEndText"
        Me.TXBEndText.TabIndex = 6
        '
        'CBXSmsSendEn
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXSmsSendEn, 6)
        Me.CBXSmsSendEn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXSmsSendEn.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXSmsSendEn.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXSmsSendEn.Name = "CBXSmsSendEn"
        Me.CBXSmsSendEn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXSmsSendEn.TabIndex = 7
        Me.CBXSmsSendEn.Text = "فعال کردن ارسال پیامک"
        Me.CBXSmsSendEn.UseVisualStyleBackColor = True
        '
        'CBXSmsSendAuto
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXSmsSendAuto, 6)
        Me.CBXSmsSendAuto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXSmsSendAuto.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXSmsSendAuto.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXSmsSendAuto.Name = "CBXSmsSendAuto"
        Me.CBXSmsSendAuto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXSmsSendAuto.TabIndex = 8
        Me.CBXSmsSendAuto.Text = "ارسال خودکار پیامک"
        Me.CBXSmsSendAuto.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label8, 6)
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.TabIndex = 47
        Me.Label8.Text = "موارد ارسالی در پیامک :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CBXReceiptNumber
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXReceiptNumber, 4)
        Me.CBXReceiptNumber.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXReceiptNumber.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXReceiptNumber.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXReceiptNumber.Name = "CBXReceiptNumber"
        Me.CBXReceiptNumber.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXReceiptNumber.TabIndex = 9
        Me.CBXReceiptNumber.Text = "شماره و تاریخ قبض"
        Me.CBXReceiptNumber.UseVisualStyleBackColor = True
        '
        'CBXLPNumber
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXLPNumber, 4)
        Me.CBXLPNumber.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXLPNumber.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXLPNumber.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXLPNumber.Name = "CBXLPNumber"
        Me.CBXLPNumber.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXLPNumber.TabIndex = 10
        Me.CBXLPNumber.Text = "پلاک"
        Me.CBXLPNumber.UseVisualStyleBackColor = True
        '
        'CBXWare
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXWare, 4)
        Me.CBXWare.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXWare.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXWare.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXWare.Name = "CBXWare"
        Me.CBXWare.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXWare.TabIndex = 11
        Me.CBXWare.Text = "کالا"
        Me.CBXWare.UseVisualStyleBackColor = True
        '
        'CBXSeller
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXSeller, 4)
        Me.CBXSeller.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXSeller.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXSeller.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXSeller.Name = "CBXSeller"
        Me.CBXSeller.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXSeller.TabIndex = 12
        Me.CBXSeller.Text = "فروشنده"
        Me.CBXSeller.UseVisualStyleBackColor = True
        '
        'CBXBuyer
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXBuyer, 4)
        Me.CBXBuyer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXBuyer.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXBuyer.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXBuyer.Name = "CBXBuyer"
        Me.CBXBuyer.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXBuyer.TabIndex = 13
        Me.CBXBuyer.Text = "خریدار"
        Me.CBXBuyer.UseVisualStyleBackColor = True
        '
        'CBXDriver
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXDriver, 4)
        Me.CBXDriver.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXDriver.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXDriver.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXDriver.Name = "CBXDriver"
        Me.CBXDriver.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXDriver.TabIndex = 14
        Me.CBXDriver.Text = "راننده"
        Me.CBXDriver.UseVisualStyleBackColor = True
        '
        'CBXOrigin
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXOrigin, 4)
        Me.CBXOrigin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXOrigin.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXOrigin.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXOrigin.Name = "CBXOrigin"
        Me.CBXOrigin.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXOrigin.TabIndex = 15
        Me.CBXOrigin.Text = "مبدا"
        Me.CBXOrigin.UseVisualStyleBackColor = True
        '
        'CBXDestination
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXDestination, 4)
        Me.CBXDestination.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXDestination.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXDestination.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXDestination.Name = "CBXDestination"
        Me.CBXDestination.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXDestination.TabIndex = 16
        Me.CBXDestination.Text = "مقصد"
        Me.CBXDestination.UseVisualStyleBackColor = True
        '
        'CBXOpType
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXOpType, 4)
        Me.CBXOpType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXOpType.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXOpType.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXOpType.Name = "CBXOpType"
        Me.CBXOpType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXOpType.TabIndex = 17
        Me.CBXOpType.Text = "نوع عملیات"
        Me.CBXOpType.UseVisualStyleBackColor = True
        '
        'CBXTruckType
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXTruckType, 4)
        Me.CBXTruckType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXTruckType.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXTruckType.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXTruckType.Name = "CBXTruckType"
        Me.CBXTruckType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXTruckType.TabIndex = 18
        Me.CBXTruckType.Text = "نوع خودرو"
        Me.CBXTruckType.UseVisualStyleBackColor = True
        '
        'CBXNetWeight
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXNetWeight, 4)
        Me.CBXNetWeight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXNetWeight.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXNetWeight.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXNetWeight.Name = "CBXNetWeight"
        Me.CBXNetWeight.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXNetWeight.TabIndex = 19
        Me.CBXNetWeight.Text = "وزن خالص"
        Me.CBXNetWeight.UseVisualStyleBackColor = True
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
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXSave, 16, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXExit, 18, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBServiceNumber, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 9, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBServiceUser, 12, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBServicePass, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 9, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBSmsLenght, 12, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBStartText, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBEndText, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXSmsSendEn, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXSmsSendAuto, 6, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXReceiptNumber, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXLPNumber, 4, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXWare, 8, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXSeller, 12, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXBuyer, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXDriver, 4, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXOrigin, 8, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXDestination, 12, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXOpType, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXTruckType, 4, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXNetWeight, 8, 9)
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
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(974, 480)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'UCSmsSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "UCSmsSetting"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(974, 480)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BTXSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TXBServiceNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TXBServiceUser As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TXBServicePass As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TXBSmsLenght As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TXBStartText As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TXBEndText As System.Windows.Forms.TextBox
    Friend WithEvents CBXSmsSendEn As System.Windows.Forms.CheckBox
    Friend WithEvents CBXSmsSendAuto As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CBXReceiptNumber As System.Windows.Forms.CheckBox
    Friend WithEvents CBXLPNumber As System.Windows.Forms.CheckBox
    Friend WithEvents CBXWare As System.Windows.Forms.CheckBox
    Friend WithEvents CBXSeller As System.Windows.Forms.CheckBox
    Friend WithEvents CBXBuyer As System.Windows.Forms.CheckBox
    Friend WithEvents CBXDriver As System.Windows.Forms.CheckBox
    Friend WithEvents CBXOrigin As System.Windows.Forms.CheckBox
    Friend WithEvents CBXDestination As System.Windows.Forms.CheckBox
    Friend WithEvents CBXOpType As System.Windows.Forms.CheckBox
    Friend WithEvents CBXTruckType As System.Windows.Forms.CheckBox
    Friend WithEvents CBXNetWeight As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
End Class
