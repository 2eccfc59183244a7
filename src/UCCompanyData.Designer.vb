<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCCompanyData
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCCompanyData))
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.BTXDowloadPic = New DevComponents.DotNetBar.ButtonX()
        Me.BTXAddPic = New DevComponents.DotNetBar.ButtonX()
        Me.PBXCompanyPic = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TXBBasculeCapacity = New System.Windows.Forms.TextBox()
        Me.TXBCompanySlogan = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TXBMobile = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TXBPhone = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TXBAddress = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TXBPostalCode = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TXBRegCode = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TXBCompanyName = New System.Windows.Forms.TextBox()
        Me.BTXExit = New DevComponents.DotNetBar.ButtonX()
        Me.BTXSave = New DevComponents.DotNetBar.ButtonX()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ErrorMessage = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        CType(Me.PBXCompanyPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label9
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label9, 3)
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label9.Location = New System.Drawing.Point(66, 112)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(159, 56)
        Me.Label9.TabIndex = 76
        Me.Label9.Text = "لوگو"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.ButtonX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX1.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonX1.Image = CType(resources.GetObject("ButtonX1.Image"), System.Drawing.Image)
        Me.ButtonX1.ImageFixedSize = New System.Drawing.Size(32, 32)
        Me.ButtonX1.Location = New System.Drawing.Point(66, 338)
        Me.ButtonX1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonX1.Size = New System.Drawing.Size(49, 52)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.ButtonX1.TabIndex = 0
        Me.ButtonX1.Tooltip = "حذف عکس"
        '
        'BTXDowloadPic
        '
        Me.BTXDowloadPic.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXDowloadPic.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.BTXDowloadPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXDowloadPic.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXDowloadPic.Image = CType(resources.GetObject("BTXDowloadPic.Image"), System.Drawing.Image)
        Me.BTXDowloadPic.ImageFixedSize = New System.Drawing.Size(32, 32)
        Me.BTXDowloadPic.Location = New System.Drawing.Point(121, 338)
        Me.BTXDowloadPic.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXDowloadPic.Name = "BTXDowloadPic"
        Me.BTXDowloadPic.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXDowloadPic.Size = New System.Drawing.Size(49, 52)
        Me.BTXDowloadPic.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.BTXDowloadPic.TabIndex = 0
        Me.BTXDowloadPic.Tooltip = "دانلود عکس بر روی کامپیوتر"
        '
        'BTXAddPic
        '
        Me.BTXAddPic.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXAddPic.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.BTXAddPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXAddPic.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXAddPic.Image = CType(resources.GetObject("BTXAddPic.Image"), System.Drawing.Image)
        Me.BTXAddPic.ImageFixedSize = New System.Drawing.Size(32, 32)
        Me.BTXAddPic.Location = New System.Drawing.Point(176, 338)
        Me.BTXAddPic.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXAddPic.Name = "BTXAddPic"
        Me.BTXAddPic.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXAddPic.Size = New System.Drawing.Size(49, 52)
        Me.BTXAddPic.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.BTXAddPic.TabIndex = 0
        Me.BTXAddPic.Tooltip = "افزودن عکس"
        '
        'PBXCompanyPic
        '
        Me.PBXCompanyPic.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PBXCompanyPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel1.SetColumnSpan(Me.PBXCompanyPic, 3)
        Me.PBXCompanyPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PBXCompanyPic.Image = CType(resources.GetObject("PBXCompanyPic.Image"), System.Drawing.Image)
        Me.PBXCompanyPic.InitialImage = CType(resources.GetObject("PBXCompanyPic.InitialImage"), System.Drawing.Image)
        Me.PBXCompanyPic.Location = New System.Drawing.Point(66, 170)
        Me.PBXCompanyPic.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PBXCompanyPic.Name = "PBXCompanyPic"
        Me.TableLayoutPanel1.SetRowSpan(Me.PBXCompanyPic, 3)
        Me.PBXCompanyPic.Size = New System.Drawing.Size(159, 164)
        Me.PBXCompanyPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBXCompanyPic.TabIndex = 73
        Me.PBXCompanyPic.TabStop = False
        '
        'Label11
        '
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label11.Location = New System.Drawing.Point(286, 280)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label11.Size = New System.Drawing.Size(49, 56)
        Me.Label11.TabIndex = 68
        Me.Label11.Text = "تن"
        '
        'Label10
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label10, 3)
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label10.Location = New System.Drawing.Point(396, 280)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label10.Size = New System.Drawing.Size(159, 56)
        Me.Label10.TabIndex = 63
        Me.Label10.Text = "ظرفیت باسکول :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label8, 2)
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.Location = New System.Drawing.Point(946, 336)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(104, 56)
        Me.Label8.TabIndex = 62
        Me.Label8.Text = "شعار شرکت :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBBasculeCapacity
        '
        Me.TXBBasculeCapacity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBBasculeCapacity.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBBasculeCapacity.Location = New System.Drawing.Point(341, 282)
        Me.TXBBasculeCapacity.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBBasculeCapacity.MaxLength = 3
        Me.TXBBasculeCapacity.Name = "TXBBasculeCapacity"
        Me.TXBBasculeCapacity.Size = New System.Drawing.Size(49, 43)
        Me.TXBBasculeCapacity.TabIndex = 6
        Me.TXBBasculeCapacity.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXBCompanySlogan
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBCompanySlogan, 12)
        Me.TXBCompanySlogan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBCompanySlogan.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBCompanySlogan.Location = New System.Drawing.Point(286, 338)
        Me.TXBCompanySlogan.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBCompanySlogan.MaxLength = 150
        Me.TXBCompanySlogan.Name = "TXBCompanySlogan"
        Me.TXBCompanySlogan.Size = New System.Drawing.Size(654, 43)
        Me.TXBCompanySlogan.TabIndex = 7
        '
        'Label7
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label7, 2)
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.Location = New System.Drawing.Point(671, 168)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(104, 56)
        Me.Label7.TabIndex = 59
        Me.Label7.Text = "موبایل :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBMobile
        '
        Me.TXBMobile.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBMobile, 3)
        Me.TXBMobile.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBMobile.Location = New System.Drawing.Point(506, 170)
        Me.TXBMobile.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBMobile.MaxLength = 11
        Me.TXBMobile.Name = "TXBMobile"
        Me.TXBMobile.Size = New System.Drawing.Size(142, 43)
        Me.TXBMobile.TabIndex = 2
        '
        'Label6
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label6, 2)
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(946, 168)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(104, 56)
        Me.Label6.TabIndex = 57
        Me.Label6.Text = "تلفن :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBPhone
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBPhone, 3)
        Me.TXBPhone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBPhone.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBPhone.Location = New System.Drawing.Point(781, 170)
        Me.TXBPhone.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBPhone.MaxLength = 11
        Me.TXBPhone.Name = "TXBPhone"
        Me.TXBPhone.Size = New System.Drawing.Size(159, 43)
        Me.TXBPhone.TabIndex = 1
        '
        'Label5
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label5, 2)
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(946, 280)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(104, 56)
        Me.Label5.TabIndex = 55
        Me.Label5.Text = "کد پستی :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBAddress
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBAddress, 12)
        Me.TXBAddress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBAddress.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBAddress.Location = New System.Drawing.Point(286, 226)
        Me.TXBAddress.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBAddress.MaxLength = 150
        Me.TXBAddress.Name = "TXBAddress"
        Me.TXBAddress.Size = New System.Drawing.Size(654, 43)
        Me.TXBAddress.TabIndex = 4
        '
        'Label4
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label4, 2)
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(946, 224)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(104, 56)
        Me.Label4.TabIndex = 51
        Me.Label4.Text = "آدرس :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBPostalCode
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBPostalCode, 3)
        Me.TXBPostalCode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBPostalCode.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBPostalCode.Location = New System.Drawing.Point(781, 282)
        Me.TXBPostalCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBPostalCode.MaxLength = 10
        Me.TXBPostalCode.Name = "TXBPostalCode"
        Me.TXBPostalCode.Size = New System.Drawing.Size(159, 43)
        Me.TXBPostalCode.TabIndex = 5
        '
        'Label3
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label3, 2)
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(671, 280)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(104, 56)
        Me.Label3.TabIndex = 49
        Me.Label3.Text = "شماره ثبت :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBRegCode
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBRegCode, 2)
        Me.TXBRegCode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBRegCode.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBRegCode.Location = New System.Drawing.Point(561, 282)
        Me.TXBRegCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBRegCode.MaxLength = 50
        Me.TXBRegCode.Name = "TXBRegCode"
        Me.TXBRegCode.Size = New System.Drawing.Size(104, 43)
        Me.TXBRegCode.TabIndex = 3
        '
        'Label1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label1, 2)
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(946, 112)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(104, 56)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "نام شرکت :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBCompanyName
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBCompanyName, 12)
        Me.TXBCompanyName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBCompanyName.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBCompanyName.Location = New System.Drawing.Point(286, 114)
        Me.TXBCompanyName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBCompanyName.MaxLength = 50
        Me.TXBCompanyName.Name = "TXBCompanyName"
        Me.TXBCompanyName.Size = New System.Drawing.Size(654, 43)
        Me.TXBCompanyName.TabIndex = 0
        '
        'BTXExit
        '
        Me.BTXExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXExit.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.TableLayoutPanel1.SetColumnSpan(Me.BTXExit, 2)
        Me.BTXExit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXExit.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXExit.Image = CType(resources.GetObject("BTXExit.Image"), System.Drawing.Image)
        Me.BTXExit.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXExit.Location = New System.Drawing.Point(3, 2)
        Me.BTXExit.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXExit.Name = "BTXExit"
        Me.BTXExit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXExit.Size = New System.Drawing.Size(112, 52)
        Me.BTXExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.BTXExit.TabIndex = 10
        Me.BTXExit.Text = "بازگشت"
        '
        'BTXSave
        '
        Me.BTXSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXSave.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.TableLayoutPanel1.SetColumnSpan(Me.BTXSave, 2)
        Me.BTXSave.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXSave.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXSave.Image = CType(resources.GetObject("BTXSave.Image"), System.Drawing.Image)
        Me.BTXSave.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXSave.Location = New System.Drawing.Point(121, 2)
        Me.BTXSave.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXSave.Name = "BTXSave"
        Me.BTXSave.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXSave.Size = New System.Drawing.Size(104, 52)
        Me.BTXSave.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.BTXSave.TabIndex = 9
        Me.BTXSave.Text = "ثبت"
        '
        'Label2
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label2, 4)
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("B Mitra", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(891, 3)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(3)
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(214, 50)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "اطلاعات شرکت"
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
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 16, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXSave, 16, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonX1, 18, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXAddPic, 16, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXDowloadPic, 17, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXExit, 18, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PBXCompanyPic, 16, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 6, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBMobile, 8, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBCompanySlogan, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBCompanyName, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBPostalCode, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBAddress, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBPhone, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 14, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBBasculeCapacity, 13, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 10, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 6, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBRegCode, 8, 5)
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
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1108, 569)
        Me.TableLayoutPanel1.TabIndex = 77
        '
        'UCCompanyData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "UCCompanyData"
        Me.Size = New System.Drawing.Size(1108, 569)
        CType(Me.PBXCompanyPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorMessage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TXBBasculeCapacity As System.Windows.Forms.TextBox
    Friend WithEvents TXBCompanySlogan As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TXBMobile As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TXBPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TXBAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TXBPostalCode As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TXBRegCode As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TXBCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents BTXExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents BTXDowloadPic As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXAddPic As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PBXCompanyPic As System.Windows.Forms.PictureBox
    Friend WithEvents ErrorMessage As System.Windows.Forms.ErrorProvider
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel

End Class
