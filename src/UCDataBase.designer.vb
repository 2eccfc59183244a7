Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCDataBase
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCDataBase))
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TXB_Pass = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TXBDatabaseName = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TXBServerName = New System.Windows.Forms.TextBox()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.BTXExit = New DevComponents.DotNetBar.ButtonX()
        Me.BTXSave = New DevComponents.DotNetBar.ButtonX()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CBXSmsEn = New System.Windows.Forms.CheckBox()
        Me.CHBWindows = New System.Windows.Forms.CheckBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx2.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx2.Controls.Add(Me.ButtonX2)
        Me.PanelEx2.Controls.Add(Me.CHBWindows)
        Me.PanelEx2.Controls.Add(Me.BTXSave)
        Me.PanelEx2.Controls.Add(Me.CBXSmsEn)
        Me.PanelEx2.Controls.Add(Me.Label4)
        Me.PanelEx2.Controls.Add(Me.TXB_Pass)
        Me.PanelEx2.Controls.Add(Me.Label6)
        Me.PanelEx2.Controls.Add(Me.Label3)
        Me.PanelEx2.Controls.Add(Me.TextBox2)
        Me.PanelEx2.Controls.Add(Me.TXBDatabaseName)
        Me.PanelEx2.Controls.Add(Me.Label5)
        Me.PanelEx2.Controls.Add(Me.Label1)
        Me.PanelEx2.Controls.Add(Me.TextBox1)
        Me.PanelEx2.Controls.Add(Me.TXBServerName)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx2.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(743, 467)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx2.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 44
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(566, 320)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(94, 36)
        Me.Label4.TabIndex = 59
        Me.Label4.Text = "رمز عبور :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXB_Pass
        '
        Me.TXB_Pass.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXB_Pass.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXB_Pass.Location = New System.Drawing.Point(297, 317)
        Me.TXB_Pass.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXB_Pass.MaxLength = 25
        Me.TXB_Pass.Name = "TXB_Pass"
        Me.TXB_Pass.Size = New System.Drawing.Size(263, 43)
        Me.TXB_Pass.TabIndex = 55
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(566, 205)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(146, 36)
        Me.Label3.TabIndex = 58
        Me.Label3.Text = "نام دیتا بیس :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBDatabaseName
        '
        Me.TXBDatabaseName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXBDatabaseName.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBDatabaseName.Location = New System.Drawing.Point(297, 202)
        Me.TXBDatabaseName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBDatabaseName.MaxLength = 25
        Me.TXBDatabaseName.Name = "TXBDatabaseName"
        Me.TXBDatabaseName.Size = New System.Drawing.Size(263, 43)
        Me.TXBDatabaseName.TabIndex = 54
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(566, 151)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(143, 36)
        Me.Label1.TabIndex = 57
        Me.Label1.Text = "رشته اتصال :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBServerName
        '
        Me.TXBServerName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXBServerName.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBServerName.Location = New System.Drawing.Point(50, 88)
        Me.TXBServerName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBServerName.MaxLength = 25
        Me.TXBServerName.Name = "TXBServerName"
        Me.TXBServerName.Size = New System.Drawing.Size(510, 43)
        Me.TXBServerName.TabIndex = 53
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx1.Controls.Add(Me.ButtonX1)
        Me.PanelEx1.Controls.Add(Me.BTXExit)
        Me.PanelEx1.Controls.Add(Me.Label2)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PanelEx1.Size = New System.Drawing.Size(743, 64)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 54
        '
        'BTXExit
        '
        Me.BTXExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BTXExit.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXExit.Image = CType(resources.GetObject("BTXExit.Image"), System.Drawing.Image)
        Me.BTXExit.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXExit.Location = New System.Drawing.Point(6, 9)
        Me.BTXExit.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXExit.Name = "BTXExit"
        Me.BTXExit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXExit.Size = New System.Drawing.Size(100, 50)
        Me.BTXExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BTXExit.TabIndex = 4
        Me.BTXExit.Text = "بازگشت"
        '
        'BTXSave
        '
        Me.BTXSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXSave.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BTXSave.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXSave.Image = CType(resources.GetObject("BTXSave.Image"), System.Drawing.Image)
        Me.BTXSave.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXSave.Location = New System.Drawing.Point(15, 400)
        Me.BTXSave.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXSave.Name = "BTXSave"
        Me.BTXSave.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXSave.Size = New System.Drawing.Size(165, 50)
        Me.BTXSave.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BTXSave.TabIndex = 3
        Me.BTXSave.Text = "تست ارتباط"
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label2.Font = New System.Drawing.Font("B Mitra", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(483, 0)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(3)
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(260, 64)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "تنظیمات بانک اطلاعات"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CBXSmsEn
        '
        Me.CBXSmsEn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBXSmsEn.AutoSize = True
        Me.CBXSmsEn.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXSmsEn.Location = New System.Drawing.Point(362, 376)
        Me.CBXSmsEn.Name = "CBXSmsEn"
        Me.CBXSmsEn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXSmsEn.Size = New System.Drawing.Size(198, 34)
        Me.CBXSmsEn.TabIndex = 60
        Me.CBXSmsEn.Text = "این کامپیوتر سرور است"
        Me.CBXSmsEn.UseVisualStyleBackColor = True
        '
        'CHBWindows
        '
        Me.CHBWindows.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CHBWindows.AutoSize = True
        Me.CHBWindows.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CHBWindows.Location = New System.Drawing.Point(339, 416)
        Me.CHBWindows.Name = "CHBWindows"
        Me.CHBWindows.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CHBWindows.Size = New System.Drawing.Size(221, 34)
        Me.CHBWindows.TabIndex = 60
        Me.CHBWindows.Text = "قبول تنظیمات اتصال ویندوز"
        Me.CHBWindows.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(50, 144)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox1.MaxLength = 32767
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(510, 43)
        Me.TextBox1.TabIndex = 53
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(566, 95)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(185, 36)
        Me.Label5.TabIndex = 57
        Me.Label5.Text = "نام سرور :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(297, 259)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox2.MaxLength = 25
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(263, 43)
        Me.TextBox2.TabIndex = 54
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(566, 262)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(113, 36)
        Me.Label6.TabIndex = 58
        Me.Label6.Text = "نام کاربری :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Enabled = False
        Me.ButtonX1.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonX1.Image = CType(resources.GetObject("ButtonX1.Image"), System.Drawing.Image)
        Me.ButtonX1.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.ButtonX1.Location = New System.Drawing.Point(112, 9)
        Me.ButtonX1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonX1.Size = New System.Drawing.Size(100, 50)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonX1.TabIndex = 48
        Me.ButtonX1.Text = "ثبت"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX2.Enabled = False
        Me.ButtonX2.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonX2.Image = CType(resources.GetObject("ButtonX2.Image"), System.Drawing.Image)
        Me.ButtonX2.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.ButtonX2.Location = New System.Drawing.Point(40, 227)
        Me.ButtonX2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonX2.Size = New System.Drawing.Size(100, 50)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonX2.TabIndex = 61
        Me.ButtonX2.Text = "ثبت"
        '
        'UCDataBase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelEx1)
        Me.Controls.Add(Me.PanelEx2)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "UCDataBase"
        Me.Size = New System.Drawing.Size(743, 467)
        Me.PanelEx2.ResumeLayout(False)
        Me.PanelEx2.PerformLayout()
        Me.PanelEx1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents BTXExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TXB_Pass As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TXBDatabaseName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TXBServerName As System.Windows.Forms.TextBox
    Friend WithEvents CHBWindows As System.Windows.Forms.CheckBox
    Friend WithEvents CBXSmsEn As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX

End Class
