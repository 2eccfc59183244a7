<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCCamera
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
        Me.LBLTitle = New System.Windows.Forms.Label()
        Me.PanelCamera = New System.Windows.Forms.Panel()
        Me.PBXCamera = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        CType(Me.PBXCamera, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelCamera.SuspendLayout()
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
        Me.LBLTitle.Text = "دوربین"
        Me.LBLTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PanelCamera
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.PanelCamera, 20)
        Me.TableLayoutPanel1.SetRowSpan(Me.PanelCamera, 9)
        Me.PanelCamera.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCamera.AutoScroll = True
        Me.PanelCamera.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelCamera.Controls.Add(Me.PBXCamera)
        Me.PanelCamera.Location = New System.Drawing.Point(3, 46)
        Me.PanelCamera.Name = "PanelCamera"
        Me.PanelCamera.Size = New System.Drawing.Size(968, 392)
        Me.PanelCamera.TabIndex = 2
        '
        'PBXCamera
        '
        Me.PBXCamera.Location = New System.Drawing.Point(0, 0)
        Me.PBXCamera.Name = "PBXCamera"
        Me.PBXCamera.Size = New System.Drawing.Size(640, 480)
        Me.PBXCamera.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PBXCamera.TabIndex = 0
        Me.PBXCamera.TabStop = False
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
        Me.TableLayoutPanel1.Controls.Add(Me.LBLTitle, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelCamera, 0, 1)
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
        'UCCamera
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "UCCamera"
        Me.Size = New System.Drawing.Size(974, 440)
        CType(Me.PBXCamera, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelCamera.ResumeLayout(False)
        Me.PanelCamera.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BTXExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LBLTitle As System.Windows.Forms.Label
    Friend WithEvents PanelCamera As System.Windows.Forms.Panel
    Friend WithEvents PBXCamera As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel

End Class
