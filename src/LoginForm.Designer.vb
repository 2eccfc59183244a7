<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoginForm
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
        Me.components = New System.ComponentModel.Container()
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.LBLUserName = New System.Windows.Forms.Label()
        Me.CBXUserName = New System.Windows.Forms.ComboBox()
        Me.LBLPassword = New System.Windows.Forms.Label()
        Me.TXBPassword = New System.Windows.Forms.TextBox()
        Me.BTXLogin = New DevComponents.DotNetBar.ButtonX()
        Me.BTXExit = New DevComponents.DotNetBar.ButtonX()
        Me.BTXDataBase = New DevComponents.DotNetBar.ButtonX()
        Me.LBLLockResult = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Blue
        '
        'LBLUserName
        '
        Me.LBLUserName.Location = New System.Drawing.Point(250, 20)
        Me.LBLUserName.Name = "LBLUserName"
        Me.LBLUserName.Size = New System.Drawing.Size(100, 25)
        Me.LBLUserName.TabIndex = 0
        Me.LBLUserName.Text = "نام کاربری"
        '
        'CBXUserName
        '
        Me.CBXUserName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBXUserName.Location = New System.Drawing.Point(30, 20)
        Me.CBXUserName.Name = "CBXUserName"
        Me.CBXUserName.Size = New System.Drawing.Size(210, 25)
        Me.CBXUserName.TabIndex = 1
        '
        'LBLPassword
        '
        Me.LBLPassword.Location = New System.Drawing.Point(250, 60)
        Me.LBLPassword.Name = "LBLPassword"
        Me.LBLPassword.Size = New System.Drawing.Size(100, 25)
        Me.LBLPassword.TabIndex = 2
        Me.LBLPassword.Text = "رمز عبور"
        '
        'TXBPassword
        '
        Me.TXBPassword.Location = New System.Drawing.Point(30, 60)
        Me.TXBPassword.MaxLength = 50
        Me.TXBPassword.Name = "TXBPassword"
        Me.TXBPassword.Size = New System.Drawing.Size(210, 25)
        Me.TXBPassword.TabIndex = 3
        Me.TXBPassword.UseSystemPasswordChar = True
        '
        'BTXLogin
        '
        Me.BTXLogin.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BTXLogin.Location = New System.Drawing.Point(240, 100)
        Me.BTXLogin.Name = "BTXLogin"
        Me.BTXLogin.Size = New System.Drawing.Size(110, 35)
        Me.BTXLogin.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXLogin.TabIndex = 4
        Me.BTXLogin.Text = "ورود"
        '
        'BTXExit
        '
        Me.BTXExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BTXExit.Location = New System.Drawing.Point(125, 100)
        Me.BTXExit.Name = "BTXExit"
        Me.BTXExit.Size = New System.Drawing.Size(110, 35)
        Me.BTXExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXExit.TabIndex = 5
        Me.BTXExit.Text = "خروج"
        '
        'BTXDataBase
        '
        Me.BTXDataBase.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BTXDataBase.Location = New System.Drawing.Point(10, 100)
        Me.BTXDataBase.Name = "BTXDataBase"
        Me.BTXDataBase.Size = New System.Drawing.Size(110, 35)
        Me.BTXDataBase.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXDataBase.TabIndex = 6
        Me.BTXDataBase.Text = "تنظیمات بانک"
        '
        'LBLLockResult
        '
        Me.LBLLockResult.Location = New System.Drawing.Point(10, 145)
        Me.LBLLockResult.Name = "LBLLockResult"
        Me.LBLLockResult.Size = New System.Drawing.Size(340, 45)
        Me.LBLLockResult.TabIndex = 7
        '
        'LoginForm
        '
        Me.AcceptButton = Me.BTXLogin
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 200)
        Me.Controls.Add(Me.LBLUserName)
        Me.Controls.Add(Me.CBXUserName)
        Me.Controls.Add(Me.LBLPassword)
        Me.Controls.Add(Me.TXBPassword)
        Me.Controls.Add(Me.BTXLogin)
        Me.Controls.Add(Me.BTXExit)
        Me.Controls.Add(Me.BTXDataBase)
        Me.Controls.Add(Me.LBLLockResult)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "LoginForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ورود به نرم افزار باسکول"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents LBLUserName As System.Windows.Forms.Label
    Friend WithEvents CBXUserName As System.Windows.Forms.ComboBox
    Friend WithEvents LBLPassword As System.Windows.Forms.Label
    Friend WithEvents TXBPassword As System.Windows.Forms.TextBox
    Friend WithEvents BTXLogin As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXDataBase As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LBLLockResult As System.Windows.Forms.Label
End Class
