<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCIndicator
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
        Me.BTXExit = New DevComponents.DotNetBar.ButtonX()
        Me.BTXSave = New DevComponents.DotNetBar.ButtonX()
        Me.LBLTitle = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TXBIndicatorID = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TXBIndicatorName = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TXBComport = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CBXBaudRate = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CBXParity = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CBXDatabit = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CBXStopBit = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TXBStartCode = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TXBNumberOfByte = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TXBStartWeight = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TXBNumberOfWeight = New System.Windows.Forms.TextBox()
        Me.ErrorMessage = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        CType(Me.ErrorMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BTXExit
        '
        Me.BTXExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.TableLayoutPanel1.SetColumnSpan(Me.BTXExit, 2)
        Me.BTXExit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXExit.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXExit.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXExit.Location = New System.Drawing.Point(3, 2)
        Me.BTXExit.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXExit.Name = "BTXExit"
        Me.BTXExit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXExit.Size = New System.Drawing.Size(91, 40)
        Me.BTXExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXExit.TabIndex = 1
        Me.BTXExit.Text = "بازگشت"
        '
        'BTXSave
        '
        Me.BTXSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXSave.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.TableLayoutPanel1.SetColumnSpan(Me.BTXSave, 2)
        Me.BTXSave.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXSave.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXSave.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXSave.Location = New System.Drawing.Point(100, 2)
        Me.BTXSave.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXSave.Name = "BTXSave"
        Me.BTXSave.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXSave.Size = New System.Drawing.Size(91, 40)
        Me.BTXSave.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXSave.TabIndex = 0
        Me.BTXSave.Text = "ثبت"
        '
        'LBLTitle
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.LBLTitle, 5)
        Me.LBLTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBLTitle.Font = New System.Drawing.Font("B Mitra", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLTitle.Location = New System.Drawing.Point(733, 2)
        Me.LBLTitle.Margin = New System.Windows.Forms.Padding(3)
        Me.LBLTitle.Name = "LBLTitle"
        Me.LBLTitle.Padding = New System.Windows.Forms.Padding(3)
        Me.LBLTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBLTitle.Size = New System.Drawing.Size(237, 40)
        Me.LBLTitle.Text = "تنظیمات نمایشگر"
        Me.LBLTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label1, 4)
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(733, 90)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(188, 40)
        Me.Label1.Text = "کد نمایشگر :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBIndicatorID
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBIndicatorID, 4)
        Me.TXBIndicatorID.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBIndicatorID.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBIndicatorID.Location = New System.Drawing.Point(538, 90)
        Me.TXBIndicatorID.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBIndicatorID.MaxLength = 3
        Me.TXBIndicatorID.Name = "TXBIndicatorID"
        Me.TXBIndicatorID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBIndicatorID.Size = New System.Drawing.Size(188, 40)
        Me.TXBIndicatorID.TabIndex = 2
        Me.TXBIndicatorID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label2, 4)
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(733, 134)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(188, 40)
        Me.Label2.Text = "نام نمایشگر :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBIndicatorName
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBIndicatorName, 4)
        Me.TXBIndicatorName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBIndicatorName.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBIndicatorName.Location = New System.Drawing.Point(538, 134)
        Me.TXBIndicatorName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBIndicatorName.MaxLength = 50
        Me.TXBIndicatorName.Name = "TXBIndicatorName"
        Me.TXBIndicatorName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBIndicatorName.Size = New System.Drawing.Size(188, 40)
        Me.TXBIndicatorName.TabIndex = 3
        Me.TXBIndicatorName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label3, 4)
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(733, 178)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(188, 40)
        Me.Label3.Text = "پورت سریال :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBComport
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBComport, 4)
        Me.TXBComport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBComport.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBComport.Location = New System.Drawing.Point(538, 178)
        Me.TXBComport.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBComport.MaxLength = 20
        Me.TXBComport.Name = "TXBComport"
        Me.TXBComport.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBComport.Size = New System.Drawing.Size(188, 40)
        Me.TXBComport.TabIndex = 4
        Me.TXBComport.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label4, 4)
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(733, 222)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(188, 40)
        Me.Label4.Text = "سرعت پورت :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CBXBaudRate
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXBaudRate, 4)
        Me.CBXBaudRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBXBaudRate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXBaudRate.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXBaudRate.FormattingEnabled = True
        Me.CBXBaudRate.Items.AddRange(New Object() {"1200", "2400", "4800", "9600", "19200", "38400", "57600", "115200"})
        Me.CBXBaudRate.Location = New System.Drawing.Point(538, 222)
        Me.CBXBaudRate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXBaudRate.Name = "CBXBaudRate"
        Me.CBXBaudRate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXBaudRate.Size = New System.Drawing.Size(188, 40)
        Me.CBXBaudRate.TabIndex = 5
        '
        'Label5
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label5, 4)
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(733, 266)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(188, 40)
        Me.Label5.Text = "توازن (Parity) :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CBXParity
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXParity, 4)
        Me.CBXParity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBXParity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXParity.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXParity.FormattingEnabled = True
        Me.CBXParity.Items.AddRange(New Object() {"N", "E", "O"})
        Me.CBXParity.Location = New System.Drawing.Point(538, 266)
        Me.CBXParity.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXParity.Name = "CBXParity"
        Me.CBXParity.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXParity.Size = New System.Drawing.Size(188, 40)
        Me.CBXParity.TabIndex = 6
        '
        'Label6
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label6, 4)
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(733, 310)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(188, 40)
        Me.Label6.Text = "بیت داده :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CBXDatabit
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXDatabit, 4)
        Me.CBXDatabit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBXDatabit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXDatabit.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXDatabit.FormattingEnabled = True
        Me.CBXDatabit.Items.AddRange(New Object() {"5", "6", "7", "8"})
        Me.CBXDatabit.Location = New System.Drawing.Point(538, 310)
        Me.CBXDatabit.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXDatabit.Name = "CBXDatabit"
        Me.CBXDatabit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXDatabit.Size = New System.Drawing.Size(188, 40)
        Me.CBXDatabit.TabIndex = 7
        '
        'Label7
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label7, 4)
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.Location = New System.Drawing.Point(246, 90)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(188, 40)
        Me.Label7.Text = "بیت توقف :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CBXStopBit
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXStopBit, 4)
        Me.CBXStopBit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBXStopBit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXStopBit.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXStopBit.FormattingEnabled = True
        Me.CBXStopBit.Items.AddRange(New Object() {"1", "1.5", "2"})
        Me.CBXStopBit.Location = New System.Drawing.Point(51, 90)
        Me.CBXStopBit.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXStopBit.Name = "CBXStopBit"
        Me.CBXStopBit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXStopBit.Size = New System.Drawing.Size(188, 40)
        Me.CBXStopBit.TabIndex = 8
        '
        'Label8
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label8, 4)
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.Location = New System.Drawing.Point(246, 134)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(188, 40)
        Me.Label8.Text = "کد شروع :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBStartCode
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBStartCode, 4)
        Me.TXBStartCode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBStartCode.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBStartCode.Location = New System.Drawing.Point(51, 134)
        Me.TXBStartCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBStartCode.MaxLength = 3
        Me.TXBStartCode.Name = "TXBStartCode"
        Me.TXBStartCode.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBStartCode.Size = New System.Drawing.Size(188, 40)
        Me.TXBStartCode.TabIndex = 9
        Me.TXBStartCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label9, 4)
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label9.Location = New System.Drawing.Point(246, 178)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(188, 40)
        Me.Label9.Text = "بایت هر فریم :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBNumberOfByte
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBNumberOfByte, 4)
        Me.TXBNumberOfByte.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBNumberOfByte.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBNumberOfByte.Location = New System.Drawing.Point(51, 178)
        Me.TXBNumberOfByte.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBNumberOfByte.MaxLength = 3
        Me.TXBNumberOfByte.Name = "TXBNumberOfByte"
        Me.TXBNumberOfByte.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBNumberOfByte.Size = New System.Drawing.Size(188, 40)
        Me.TXBNumberOfByte.TabIndex = 10
        Me.TXBNumberOfByte.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label10, 4)
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label10.Location = New System.Drawing.Point(246, 222)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label10.Size = New System.Drawing.Size(188, 40)
        Me.Label10.Text = "محل شروع وزن :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBStartWeight
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBStartWeight, 4)
        Me.TXBStartWeight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBStartWeight.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBStartWeight.Location = New System.Drawing.Point(51, 222)
        Me.TXBStartWeight.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBStartWeight.MaxLength = 3
        Me.TXBStartWeight.Name = "TXBStartWeight"
        Me.TXBStartWeight.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBStartWeight.Size = New System.Drawing.Size(188, 40)
        Me.TXBStartWeight.TabIndex = 11
        Me.TXBStartWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label11, 4)
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label11.Location = New System.Drawing.Point(246, 266)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label11.Size = New System.Drawing.Size(188, 40)
        Me.Label11.Text = "تعداد ارقام وزن :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBNumberOfWeight
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBNumberOfWeight, 4)
        Me.TXBNumberOfWeight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBNumberOfWeight.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBNumberOfWeight.Location = New System.Drawing.Point(51, 266)
        Me.TXBNumberOfWeight.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBNumberOfWeight.MaxLength = 3
        Me.TXBNumberOfWeight.Name = "TXBNumberOfWeight"
        Me.TXBNumberOfWeight.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TXBNumberOfWeight.Size = New System.Drawing.Size(188, 40)
        Me.TXBNumberOfWeight.TabIndex = 12
        Me.TXBNumberOfWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.TableLayoutPanel1.Controls.Add(Me.BTXExit, 18, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXSave, 16, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LBLTitle, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBIndicatorID, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBIndicatorName, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBComport, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXBaudRate, 5, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXParity, 5, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXDatabit, 5, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 11, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXStopBit, 15, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 11, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBStartCode, 15, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 11, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBNumberOfByte, 15, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 11, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBStartWeight, 15, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 11, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBNumberOfWeight, 15, 6)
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
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(974, 440)
        Me.TableLayoutPanel1.TabIndex = 97
        '
        'UCIndicator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "UCIndicator"
        Me.Size = New System.Drawing.Size(974, 440)
        CType(Me.ErrorMessage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BTXExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LBLTitle As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TXBIndicatorID As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TXBIndicatorName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TXBComport As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CBXBaudRate As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CBXParity As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CBXDatabit As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CBXStopBit As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TXBStartCode As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TXBNumberOfByte As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TXBStartWeight As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TXBNumberOfWeight As System.Windows.Forms.TextBox
    Friend WithEvents ErrorMessage As System.Windows.Forms.ErrorProvider
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel

End Class
