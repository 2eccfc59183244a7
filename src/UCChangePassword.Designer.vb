<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCChangePassword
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BTXSave = New DevComponents.DotNetBar.ButtonX()
        Me.BTXExit = New DevComponents.DotNetBar.ButtonX()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LBLUserName = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TXBOldPass = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TXBNewPass = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TXBNewPassRepeat = New System.Windows.Forms.TextBox()
        Me.ErrorMessage = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        CType(Me.ErrorMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label2, 5)
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("B Mitra", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(733, 2)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(3)
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(237, 40)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "تغییر رمز عبور"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.BTXSave.TabIndex = 1
        Me.BTXSave.Text = "ثبت"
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
        Me.BTXExit.TabIndex = 2
        Me.BTXExit.Text = "بازگشت"
        '
        'Label1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label1, 4)
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(538, 90)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(188, 40)
        Me.Label1.TabIndex = 43
        Me.Label1.Text = "نام کاربری :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LBLUserName
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.LBLUserName, 4)
        Me.LBLUserName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBLUserName.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLUserName.Location = New System.Drawing.Point(343, 90)
        Me.LBLUserName.Name = "LBLUserName"
        Me.LBLUserName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LBLUserName.Size = New System.Drawing.Size(188, 40)
        Me.LBLUserName.TabIndex = 44
        Me.LBLUserName.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label3, 4)
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(538, 134)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(188, 40)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = "رمز عبور فعلی :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBOldPass
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBOldPass, 4)
        Me.TXBOldPass.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBOldPass.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBOldPass.Location = New System.Drawing.Point(343, 134)
        Me.TXBOldPass.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBOldPass.MaxLength = 20
        Me.TXBOldPass.Name = "TXBOldPass"
        Me.TXBOldPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TXBOldPass.Size = New System.Drawing.Size(188, 40)
        Me.TXBOldPass.TabIndex = 6
        Me.TXBOldPass.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label4, 4)
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(538, 178)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(188, 40)
        Me.Label4.TabIndex = 47
        Me.Label4.Text = "رمز عبور جدید :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBNewPass
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBNewPass, 4)
        Me.TXBNewPass.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBNewPass.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBNewPass.Location = New System.Drawing.Point(343, 178)
        Me.TXBNewPass.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBNewPass.MaxLength = 20
        Me.TXBNewPass.Name = "TXBNewPass"
        Me.TXBNewPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TXBNewPass.Size = New System.Drawing.Size(188, 40)
        Me.TXBNewPass.TabIndex = 8
        Me.TXBNewPass.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label5, 4)
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(538, 222)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(188, 40)
        Me.Label5.TabIndex = 49
        Me.Label5.Text = "تکرار رمز عبور جدید :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBNewPassRepeat
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBNewPassRepeat, 4)
        Me.TXBNewPassRepeat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBNewPassRepeat.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBNewPassRepeat.Location = New System.Drawing.Point(343, 222)
        Me.TXBNewPassRepeat.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBNewPassRepeat.MaxLength = 20
        Me.TXBNewPassRepeat.Name = "TXBNewPassRepeat"
        Me.TXBNewPassRepeat.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TXBNewPassRepeat.Size = New System.Drawing.Size(188, 40)
        Me.TXBNewPassRepeat.TabIndex = 10
        Me.TXBNewPassRepeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXSave, 16, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXExit, 18, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LBLUserName, 9, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBOldPass, 9, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBNewPass, 9, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 5, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBNewPassRepeat, 9, 5)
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
        'UCChangePassword
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "UCChangePassword"
        Me.Size = New System.Drawing.Size(974, 440)
        CType(Me.ErrorMessage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BTXSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LBLUserName As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TXBOldPass As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TXBNewPass As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TXBNewPassRepeat As System.Windows.Forms.TextBox
    Friend WithEvents ErrorMessage As System.Windows.Forms.ErrorProvider
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel

End Class
