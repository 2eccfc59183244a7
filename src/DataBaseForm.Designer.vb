<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataBaseForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DataBaseForm))
        Me.CBXWindows = New System.Windows.Forms.CheckBox
        Me.BTXTestConn = New DevComponents.DotNetBar.ButtonX
        Me.CBXServer = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TBXUserName = New System.Windows.Forms.TextBox
        Me.BTXSave = New DevComponents.DotNetBar.ButtonX
        Me.BTXExit = New DevComponents.DotNetBar.ButtonX
        Me.TXBServerName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TXBPassWord = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TXBDatabaseName = New System.Windows.Forms.TextBox
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx
        Me.AxTiny1 = New AxTINYLib.AxTiny
        Me.Label8 = New System.Windows.Forms.Label
        Me.TXBLockServerName = New System.Windows.Forms.TextBox
        Me.Line2 = New DevComponents.DotNetBar.Controls.Line
        Me.BTXDefaultConn = New DevComponents.DotNetBar.ButtonX
        Me.BTXTestLock = New DevComponents.DotNetBar.ButtonX
        Me.Label7 = New System.Windows.Forms.Label
        Me.TXBSysAdminPass = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.PanelEx1.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        CType(Me.AxTiny1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CBXWindows
        '
        Me.CBXWindows.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBXWindows.AutoSize = True
        Me.CBXWindows.Checked = True
        Me.CBXWindows.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBXWindows.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXWindows.Location = New System.Drawing.Point(511, 346)
        Me.CBXWindows.Name = "CBXWindows"
        Me.CBXWindows.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXWindows.Size = New System.Drawing.Size(285, 34)
        Me.CBXWindows.TabIndex = 60
        Me.CBXWindows.Text = "ورود به دیتابیس با نام کاربری ویندوز"
        Me.CBXWindows.UseVisualStyleBackColor = True
        '
        'BTXTestConn
        '
        Me.BTXTestConn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXTestConn.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.BTXTestConn.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXTestConn.Image = CType(resources.GetObject("BTXTestConn.Image"), System.Drawing.Image)
        Me.BTXTestConn.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXTestConn.Location = New System.Drawing.Point(12, 170)
        Me.BTXTestConn.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXTestConn.Name = "BTXTestConn"
        Me.BTXTestConn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXTestConn.Size = New System.Drawing.Size(239, 70)
        Me.BTXTestConn.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BTXTestConn.TabIndex = 3
        Me.BTXTestConn.Text = "تست ارتباط با بانک"
        '
        'CBXServer
        '
        Me.CBXServer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBXServer.AutoSize = True
        Me.CBXServer.Checked = True
        Me.CBXServer.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBXServer.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXServer.Location = New System.Drawing.Point(598, 390)
        Me.CBXServer.Name = "CBXServer"
        Me.CBXServer.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXServer.Size = New System.Drawing.Size(198, 34)
        Me.CBXServer.TabIndex = 60
        Me.CBXServer.Text = "این کامپیوتر سرور است"
        Me.CBXServer.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(797, 217)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(204, 36)
        Me.Label6.TabIndex = 58
        Me.Label6.Text = "نام کاربری دیتابیس :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TBXUserName
        '
        Me.TBXUserName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TBXUserName.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TBXUserName.Location = New System.Drawing.Point(270, 216)
        Me.TBXUserName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TBXUserName.MaxLength = 25
        Me.TBXUserName.Name = "TBXUserName"
        Me.TBXUserName.Size = New System.Drawing.Size(526, 43)
        Me.TBXUserName.TabIndex = 54
        '
        'BTXSave
        '
        Me.BTXSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXSave.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.BTXSave.Enabled = False
        Me.BTXSave.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXSave.Image = CType(resources.GetObject("BTXSave.Image"), System.Drawing.Image)
        Me.BTXSave.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXSave.Location = New System.Drawing.Point(12, 440)
        Me.BTXSave.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXSave.Name = "BTXSave"
        Me.BTXSave.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXSave.Size = New System.Drawing.Size(239, 70)
        Me.BTXSave.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BTXSave.TabIndex = 48
        Me.BTXSave.Text = "ذخیره تنظیمات"
        '
        'BTXExit
        '
        Me.BTXExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXExit.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.BTXExit.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXExit.Image = CType(resources.GetObject("BTXExit.Image"), System.Drawing.Image)
        Me.BTXExit.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXExit.Location = New System.Drawing.Point(12, 519)
        Me.BTXExit.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXExit.Name = "BTXExit"
        Me.BTXExit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXExit.Size = New System.Drawing.Size(239, 70)
        Me.BTXExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BTXExit.TabIndex = 4
        Me.BTXExit.Text = "بازگشت"
        '
        'TXBServerName
        '
        Me.TXBServerName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXBServerName.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBServerName.Location = New System.Drawing.Point(270, 93)
        Me.TXBServerName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBServerName.MaxLength = 50
        Me.TXBServerName.Name = "TXBServerName"
        Me.TXBServerName.Size = New System.Drawing.Size(526, 43)
        Me.TXBServerName.TabIndex = 53
        Me.TXBServerName.Text = ".\BASSQLEXPRESS"
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label2.Font = New System.Drawing.Font("B Mitra", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(433, 0)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(3)
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(573, 70)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "تنظیمات بانک اطلاعات"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(797, 284)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(204, 36)
        Me.Label4.TabIndex = 59
        Me.Label4.Text = "رمز عبور دیتابیس :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBPassWord
        '
        Me.TXBPassWord.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXBPassWord.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBPassWord.Location = New System.Drawing.Point(270, 282)
        Me.TXBPassWord.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBPassWord.MaxLength = 25
        Me.TXBPassWord.Name = "TXBPassWord"
        Me.TXBPassWord.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TXBPassWord.Size = New System.Drawing.Size(526, 43)
        Me.TXBPassWord.TabIndex = 55
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(797, 155)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(174, 36)
        Me.Label3.TabIndex = 58
        Me.Label3.Text = "نام دیتا بیس :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBDatabaseName
        '
        Me.TXBDatabaseName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXBDatabaseName.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBDatabaseName.Location = New System.Drawing.Point(270, 154)
        Me.TXBDatabaseName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBDatabaseName.MaxLength = 50
        Me.TXBDatabaseName.Name = "TXBDatabaseName"
        Me.TXBDatabaseName.Size = New System.Drawing.Size(526, 43)
        Me.TXBDatabaseName.TabIndex = 54
        Me.TXBDatabaseName.Text = "Basculedb"
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx1.Controls.Add(Me.Label2)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PanelEx1.Size = New System.Drawing.Size(1006, 70)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 76
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx2.Controls.Add(Me.AxTiny1)
        Me.PanelEx2.Controls.Add(Me.Label8)
        Me.PanelEx2.Controls.Add(Me.TXBLockServerName)
        Me.PanelEx2.Controls.Add(Me.BTXSave)
        Me.PanelEx2.Controls.Add(Me.Line2)
        Me.PanelEx2.Controls.Add(Me.BTXExit)
        Me.PanelEx2.Controls.Add(Me.CBXWindows)
        Me.PanelEx2.Controls.Add(Me.BTXDefaultConn)
        Me.PanelEx2.Controls.Add(Me.BTXTestLock)
        Me.PanelEx2.Controls.Add(Me.BTXTestConn)
        Me.PanelEx2.Controls.Add(Me.CBXServer)
        Me.PanelEx2.Controls.Add(Me.Label7)
        Me.PanelEx2.Controls.Add(Me.Label4)
        Me.PanelEx2.Controls.Add(Me.TXBSysAdminPass)
        Me.PanelEx2.Controls.Add(Me.TXBPassWord)
        Me.PanelEx2.Controls.Add(Me.Label6)
        Me.PanelEx2.Controls.Add(Me.Label3)
        Me.PanelEx2.Controls.Add(Me.TBXUserName)
        Me.PanelEx2.Controls.Add(Me.TXBDatabaseName)
        Me.PanelEx2.Controls.Add(Me.Label5)
        Me.PanelEx2.Controls.Add(Me.TXBServerName)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx2.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(1006, 607)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx2.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 75
        '
        'AxTiny1
        '
        Me.AxTiny1.Enabled = True
        Me.AxTiny1.Location = New System.Drawing.Point(293, 362)
        Me.AxTiny1.Name = "AxTiny1"
        Me.AxTiny1.OcxState = CType(resources.GetObject("AxTiny1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxTiny1.Size = New System.Drawing.Size(100, 50)
        Me.AxTiny1.TabIndex = 62
        Me.AxTiny1.Visible = False
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.Location = New System.Drawing.Point(797, 426)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(218, 79)
        Me.Label8.TabIndex = 58
        Me.Label8.Text = "نام سرور قفل شبکه :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TXBLockServerName
        '
        Me.TXBLockServerName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXBLockServerName.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBLockServerName.Location = New System.Drawing.Point(270, 446)
        Me.TXBLockServerName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBLockServerName.MaxLength = 25
        Me.TXBLockServerName.Name = "TXBLockServerName"
        Me.TXBLockServerName.Size = New System.Drawing.Size(527, 43)
        Me.TXBLockServerName.TabIndex = 56
        '
        'Line2
        '
        Me.Line2.Location = New System.Drawing.Point(270, 499)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(724, 23)
        Me.Line2.TabIndex = 61
        Me.Line2.Text = "Line1"
        '
        'BTXDefaultConn
        '
        Me.BTXDefaultConn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXDefaultConn.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.BTXDefaultConn.Font = New System.Drawing.Font("B Mitra", 13.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXDefaultConn.Image = CType(resources.GetObject("BTXDefaultConn.Image"), System.Drawing.Image)
        Me.BTXDefaultConn.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXDefaultConn.Location = New System.Drawing.Point(12, 96)
        Me.BTXDefaultConn.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXDefaultConn.Name = "BTXDefaultConn"
        Me.BTXDefaultConn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXDefaultConn.Size = New System.Drawing.Size(239, 70)
        Me.BTXDefaultConn.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BTXDefaultConn.TabIndex = 3
        Me.BTXDefaultConn.Text = "تنظیمات پیش فرض"
        '
        'BTXTestLock
        '
        Me.BTXTestLock.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXTestLock.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.BTXTestLock.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXTestLock.Image = CType(resources.GetObject("BTXTestLock.Image"), System.Drawing.Image)
        Me.BTXTestLock.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXTestLock.Location = New System.Drawing.Point(12, 362)
        Me.BTXTestLock.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXTestLock.Name = "BTXTestLock"
        Me.BTXTestLock.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXTestLock.Size = New System.Drawing.Size(239, 70)
        Me.BTXTestLock.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BTXTestLock.TabIndex = 3
        Me.BTXTestLock.Text = "تست ارتباط با قفل شبکه"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.Location = New System.Drawing.Point(797, 532)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(221, 36)
        Me.Label7.TabIndex = 59
        Me.Label7.Text = "رمز عبور مدیر سیستم :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBSysAdminPass
        '
        Me.TXBSysAdminPass.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXBSysAdminPass.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBSysAdminPass.Location = New System.Drawing.Point(270, 531)
        Me.TXBSysAdminPass.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBSysAdminPass.MaxLength = 25
        Me.TXBSysAdminPass.Name = "TXBSysAdminPass"
        Me.TXBSysAdminPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TXBSysAdminPass.Size = New System.Drawing.Size(526, 43)
        Me.TXBSysAdminPass.TabIndex = 55
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(797, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(174, 36)
        Me.Label5.TabIndex = 57
        Me.Label5.Text = "نام سرور :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DataBaseForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1006, 607)
        Me.Controls.Add(Me.PanelEx1)
        Me.Controls.Add(Me.PanelEx2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "DataBaseForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DataBaseForm"
        Me.PanelEx1.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        Me.PanelEx2.PerformLayout()
        CType(Me.AxTiny1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CBXWindows As System.Windows.Forms.CheckBox
    Friend WithEvents BTXTestConn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CBXServer As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TBXUserName As System.Windows.Forms.TextBox
    Friend WithEvents BTXSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TXBServerName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TXBPassWord As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TXBDatabaseName As System.Windows.Forms.TextBox
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents BTXDefaultConn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TXBSysAdminPass As System.Windows.Forms.TextBox
    Friend WithEvents Line2 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents TXBLockServerName As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents AxTiny1 As AxTINYLib.AxTiny
    Friend WithEvents BTXTestLock As DevComponents.DotNetBar.ButtonX
End Class
