<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCBackup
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
        Me.CBXAutoBackup = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TXBBackupPath = New System.Windows.Forms.TextBox()
        Me.BTXBrowse = New DevComponents.DotNetBar.ButtonX()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TXBBackupPeriod = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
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
        Me.Label2.Text = "پشتیبان گیری"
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
        'CBXAutoBackup
        '
        Me.CBXAutoBackup.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXAutoBackup, 14)
        Me.CBXAutoBackup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXAutoBackup.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXAutoBackup.Location = New System.Drawing.Point(246, 90)
        Me.CBXAutoBackup.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXAutoBackup.Name = "CBXAutoBackup"
        Me.CBXAutoBackup.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXAutoBackup.Size = New System.Drawing.Size(675, 40)
        Me.CBXAutoBackup.TabIndex = 3
        Me.CBXAutoBackup.Text = "پشتیبان گیری از بانک اطلاعات هنگام خروج از نرم افزار"
        Me.CBXAutoBackup.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label1, 4)
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(733, 178)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(188, 40)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "مسیر پشتیبان گیری :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBBackupPath
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBBackupPath, 10)
        Me.TXBBackupPath.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBBackupPath.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBBackupPath.Location = New System.Drawing.Point(246, 178)
        Me.TXBBackupPath.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBBackupPath.MaxLength = 250
        Me.TXBBackupPath.Name = "TXBBackupPath"
        Me.TXBBackupPath.ReadOnly = True
        Me.TXBBackupPath.Size = New System.Drawing.Size(481, 40)
        Me.TXBBackupPath.TabIndex = 5
        '
        'BTXBrowse
        '
        Me.BTXBrowse.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXBrowse.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.TableLayoutPanel1.SetColumnSpan(Me.BTXBrowse, 3)
        Me.BTXBrowse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXBrowse.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXBrowse.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXBrowse.Location = New System.Drawing.Point(100, 178)
        Me.BTXBrowse.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXBrowse.Name = "BTXBrowse"
        Me.BTXBrowse.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXBrowse.Size = New System.Drawing.Size(140, 40)
        Me.BTXBrowse.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXBrowse.TabIndex = 6
        Me.BTXBrowse.Text = "انتخاب مسیر"
        '
        'Label3
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label3, 4)
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(733, 222)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(188, 40)
        Me.Label3.TabIndex = 47
        Me.Label3.Text = "دوره پشتیبان گیری :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBBackupPeriod
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBBackupPeriod, 2)
        Me.TXBBackupPeriod.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBBackupPeriod.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBBackupPeriod.Location = New System.Drawing.Point(636, 222)
        Me.TXBBackupPeriod.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBBackupPeriod.MaxLength = 3
        Me.TXBBackupPeriod.Name = "TXBBackupPeriod"
        Me.TXBBackupPeriod.Size = New System.Drawing.Size(91, 40)
        Me.TXBBackupPeriod.TabIndex = 8
        Me.TXBBackupPeriod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label4, 2)
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(538, 222)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(91, 40)
        Me.Label4.TabIndex = 49
        Me.Label4.Text = "روز"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.TableLayoutPanel1.Controls.Add(Me.CBXAutoBackup, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBBackupPath, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXBrowse, 15, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBBackupPeriod, 5, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 7, 5)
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
        'UCBackup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "UCBackup"
        Me.Size = New System.Drawing.Size(974, 440)
        CType(Me.ErrorMessage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BTXSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CBXAutoBackup As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TXBBackupPath As System.Windows.Forms.TextBox
    Friend WithEvents BTXBrowse As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TXBBackupPeriod As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ErrorMessage As System.Windows.Forms.ErrorProvider
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel

End Class
