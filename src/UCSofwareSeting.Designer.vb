<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCSofwareSeting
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
        Me.CBXReportBTN = New System.Windows.Forms.CheckBox()
        Me.CBXFinancialBTN = New System.Windows.Forms.CheckBox()
        Me.CBXWareEvaluationBTN = New System.Windows.Forms.CheckBox()
        Me.CBXCameraBTN = New System.Windows.Forms.CheckBox()
        Me.CBXSmsBTN = New System.Windows.Forms.CheckBox()
        Me.CBXCodeEnterBTN = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TXBReceiptTypeCode = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TXBReceiptTitle = New System.Windows.Forms.TextBox()
        Me.CBXReceiptDirectPrint = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TXBReceiptCounter = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TXBWeightingCounter = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TXBWeightingCounterSet = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CBXSoftwareStyle = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PBXBackgroundPic = New System.Windows.Forms.PictureBox()
        Me.BTXAddPic = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.ErrorMessage = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        CType(Me.PBXBackgroundPic, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label2.Text = "تنظیمات نرم افزار"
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
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label1, 5)
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(684, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(237, 40)
        Me.Label1.TabIndex = 43
        Me.Label1.Text = "بخش های نمایش داده شده :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CBXReportBTN
        '
        Me.CBXReportBTN.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXReportBTN, 3)
        Me.CBXReportBTN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXReportBTN.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXReportBTN.Location = New System.Drawing.Point(782, 90)
        Me.CBXReportBTN.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXReportBTN.Name = "CBXReportBTN"
        Me.CBXReportBTN.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXReportBTN.Size = New System.Drawing.Size(140, 40)
        Me.CBXReportBTN.TabIndex = 4
        Me.CBXReportBTN.Text = "گزارش"
        Me.CBXReportBTN.UseVisualStyleBackColor = True
        '
        'CBXFinancialBTN
        '
        Me.CBXFinancialBTN.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXFinancialBTN, 3)
        Me.CBXFinancialBTN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXFinancialBTN.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXFinancialBTN.Location = New System.Drawing.Point(636, 90)
        Me.CBXFinancialBTN.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXFinancialBTN.Name = "CBXFinancialBTN"
        Me.CBXFinancialBTN.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXFinancialBTN.Size = New System.Drawing.Size(140, 40)
        Me.CBXFinancialBTN.TabIndex = 5
        Me.CBXFinancialBTN.Text = "مالی"
        Me.CBXFinancialBTN.UseVisualStyleBackColor = True
        '
        'CBXWareEvaluationBTN
        '
        Me.CBXWareEvaluationBTN.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXWareEvaluationBTN, 3)
        Me.CBXWareEvaluationBTN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXWareEvaluationBTN.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXWareEvaluationBTN.Location = New System.Drawing.Point(490, 90)
        Me.CBXWareEvaluationBTN.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXWareEvaluationBTN.Name = "CBXWareEvaluationBTN"
        Me.CBXWareEvaluationBTN.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXWareEvaluationBTN.Size = New System.Drawing.Size(140, 40)
        Me.CBXWareEvaluationBTN.TabIndex = 6
        Me.CBXWareEvaluationBTN.Text = "ارزیابی"
        Me.CBXWareEvaluationBTN.UseVisualStyleBackColor = True
        '
        'CBXCameraBTN
        '
        Me.CBXCameraBTN.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXCameraBTN, 3)
        Me.CBXCameraBTN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXCameraBTN.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXCameraBTN.Location = New System.Drawing.Point(343, 90)
        Me.CBXCameraBTN.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXCameraBTN.Name = "CBXCameraBTN"
        Me.CBXCameraBTN.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXCameraBTN.Size = New System.Drawing.Size(140, 40)
        Me.CBXCameraBTN.TabIndex = 7
        Me.CBXCameraBTN.Text = "دوربین"
        Me.CBXCameraBTN.UseVisualStyleBackColor = True
        '
        'CBXSmsBTN
        '
        Me.CBXSmsBTN.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXSmsBTN, 3)
        Me.CBXSmsBTN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXSmsBTN.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXSmsBTN.Location = New System.Drawing.Point(197, 90)
        Me.CBXSmsBTN.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXSmsBTN.Name = "CBXSmsBTN"
        Me.CBXSmsBTN.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXSmsBTN.Size = New System.Drawing.Size(140, 40)
        Me.CBXSmsBTN.TabIndex = 8
        Me.CBXSmsBTN.Text = "پیامک"
        Me.CBXSmsBTN.UseVisualStyleBackColor = True
        '
        'CBXCodeEnterBTN
        '
        Me.CBXCodeEnterBTN.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXCodeEnterBTN, 3)
        Me.CBXCodeEnterBTN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXCodeEnterBTN.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXCodeEnterBTN.Location = New System.Drawing.Point(51, 90)
        Me.CBXCodeEnterBTN.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXCodeEnterBTN.Name = "CBXCodeEnterBTN"
        Me.CBXCodeEnterBTN.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXCodeEnterBTN.Size = New System.Drawing.Size(140, 40)
        Me.CBXCodeEnterBTN.TabIndex = 9
        Me.CBXCodeEnterBTN.Text = "ورود کد"
        Me.CBXCodeEnterBTN.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label3, 3)
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(782, 134)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(140, 40)
        Me.Label3.TabIndex = 50
        Me.Label3.Text = "نوع قبض :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBReceiptTypeCode
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBReceiptTypeCode, 2)
        Me.TXBReceiptTypeCode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBReceiptTypeCode.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBReceiptTypeCode.Location = New System.Drawing.Point(684, 134)
        Me.TXBReceiptTypeCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBReceiptTypeCode.MaxLength = 2
        Me.TXBReceiptTypeCode.Name = "TXBReceiptTypeCode"
        Me.TXBReceiptTypeCode.Size = New System.Drawing.Size(91, 40)
        Me.TXBReceiptTypeCode.TabIndex = 11
        Me.TXBReceiptTypeCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label4, 3)
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(538, 134)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(140, 40)
        Me.Label4.TabIndex = 52
        Me.Label4.Text = "عنوان قبض :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBReceiptTitle
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBReceiptTitle, 5)
        Me.TXBReceiptTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBReceiptTitle.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBReceiptTitle.Location = New System.Drawing.Point(295, 134)
        Me.TXBReceiptTitle.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBReceiptTitle.MaxLength = 100
        Me.TXBReceiptTitle.Name = "TXBReceiptTitle"
        Me.TXBReceiptTitle.Size = New System.Drawing.Size(237, 40)
        Me.TXBReceiptTitle.TabIndex = 13
        '
        'CBXReceiptDirectPrint
        '
        Me.CBXReceiptDirectPrint.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXReceiptDirectPrint, 5)
        Me.CBXReceiptDirectPrint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXReceiptDirectPrint.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXReceiptDirectPrint.Location = New System.Drawing.Point(684, 178)
        Me.CBXReceiptDirectPrint.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXReceiptDirectPrint.Name = "CBXReceiptDirectPrint"
        Me.CBXReceiptDirectPrint.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXReceiptDirectPrint.Size = New System.Drawing.Size(237, 40)
        Me.CBXReceiptDirectPrint.TabIndex = 14
        Me.CBXReceiptDirectPrint.Text = "چاپ مستقیم قبض"
        Me.CBXReceiptDirectPrint.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label5, 3)
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(782, 222)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(140, 40)
        Me.Label5.TabIndex = 55
        Me.Label5.Text = "شمارنده قبض :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBReceiptCounter
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBReceiptCounter, 3)
        Me.TXBReceiptCounter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBReceiptCounter.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBReceiptCounter.Location = New System.Drawing.Point(636, 222)
        Me.TXBReceiptCounter.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBReceiptCounter.MaxLength = 10
        Me.TXBReceiptCounter.Name = "TXBReceiptCounter"
        Me.TXBReceiptCounter.Size = New System.Drawing.Size(140, 40)
        Me.TXBReceiptCounter.TabIndex = 16
        Me.TXBReceiptCounter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label6, 3)
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(490, 222)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(140, 40)
        Me.Label6.TabIndex = 57
        Me.Label6.Text = "شمارنده توزین :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBWeightingCounter
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBWeightingCounter, 3)
        Me.TXBWeightingCounter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBWeightingCounter.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBWeightingCounter.Location = New System.Drawing.Point(343, 222)
        Me.TXBWeightingCounter.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBWeightingCounter.MaxLength = 10
        Me.TXBWeightingCounter.Name = "TXBWeightingCounter"
        Me.TXBWeightingCounter.Size = New System.Drawing.Size(140, 40)
        Me.TXBWeightingCounter.TabIndex = 18
        Me.TXBWeightingCounter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label7, 3)
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.Location = New System.Drawing.Point(782, 266)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(140, 40)
        Me.Label7.TabIndex = 59
        Me.Label7.Text = "حد شمارش توزین :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TXBWeightingCounterSet
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TXBWeightingCounterSet, 3)
        Me.TXBWeightingCounterSet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXBWeightingCounterSet.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TXBWeightingCounterSet.Location = New System.Drawing.Point(636, 266)
        Me.TXBWeightingCounterSet.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TXBWeightingCounterSet.MaxLength = 6
        Me.TXBWeightingCounterSet.Name = "TXBWeightingCounterSet"
        Me.TXBWeightingCounterSet.Size = New System.Drawing.Size(140, 40)
        Me.TXBWeightingCounterSet.TabIndex = 20
        Me.TXBWeightingCounterSet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label11, 2)
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label11.Location = New System.Drawing.Point(538, 266)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label11.Size = New System.Drawing.Size(91, 40)
        Me.Label11.TabIndex = 61
        Me.Label11.Text = "کیلوگرم"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label8, 3)
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.Location = New System.Drawing.Point(782, 310)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(140, 40)
        Me.Label8.TabIndex = 62
        Me.Label8.Text = "قالب نرم افزار :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CBXSoftwareStyle
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.CBXSoftwareStyle, 5)
        Me.CBXSoftwareStyle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CBXSoftwareStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBXSoftwareStyle.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CBXSoftwareStyle.FormattingEnabled = True
        Me.CBXSoftwareStyle.Items.AddRange(New Object() {"Office 2007 Blue", "Office 2007 Silver", "Office 2007 Black", "Office 2007 Vista Glass", "Office 2010 Silver", "Office 2010 Blue", "Office 2010 Black", "Windows 7 Blue", "VisualStudio 2010 Blue", "Metro", "VisualStudio 2012 Light", "VisualStudio 2012 Dark", "Office Mobile 2014", "Office 2016"})
        Me.CBXSoftwareStyle.Location = New System.Drawing.Point(538, 310)
        Me.CBXSoftwareStyle.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CBXSoftwareStyle.Name = "CBXSoftwareStyle"
        Me.CBXSoftwareStyle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBXSoftwareStyle.Size = New System.Drawing.Size(237, 40)
        Me.CBXSoftwareStyle.TabIndex = 23
        '
        'Label9
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label9, 4)
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("B Mitra", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label9.Location = New System.Drawing.Point(51, 134)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(188, 40)
        Me.Label9.TabIndex = 64
        Me.Label9.Text = "تصویر زمینه"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PBXBackgroundPic
        '
        Me.PBXBackgroundPic.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PBXBackgroundPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel1.SetColumnSpan(Me.PBXBackgroundPic, 4)
        Me.PBXBackgroundPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PBXBackgroundPic.Location = New System.Drawing.Point(51, 178)
        Me.PBXBackgroundPic.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PBXBackgroundPic.Name = "PBXBackgroundPic"
        Me.TableLayoutPanel1.SetRowSpan(Me.PBXBackgroundPic, 4)
        Me.PBXBackgroundPic.Size = New System.Drawing.Size(188, 172)
        Me.PBXBackgroundPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBXBackgroundPic.TabIndex = 25
        Me.PBXBackgroundPic.TabStop = False
        '
        'BTXAddPic
        '
        Me.BTXAddPic.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BTXAddPic.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.TableLayoutPanel1.SetColumnSpan(Me.BTXAddPic, 2)
        Me.BTXAddPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BTXAddPic.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BTXAddPic.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.BTXAddPic.Location = New System.Drawing.Point(149, 354)
        Me.BTXAddPic.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BTXAddPic.Name = "BTXAddPic"
        Me.BTXAddPic.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTXAddPic.Size = New System.Drawing.Size(91, 40)
        Me.BTXAddPic.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BTXAddPic.TabIndex = 26
        Me.BTXAddPic.Tooltip = "افزودن عکس"
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.TableLayoutPanel1.SetColumnSpan(Me.ButtonX1, 2)
        Me.ButtonX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX1.Font = New System.Drawing.Font("B Mitra", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonX1.ImageFixedSize = New System.Drawing.Size(40, 40)
        Me.ButtonX1.Location = New System.Drawing.Point(51, 354)
        Me.ButtonX1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ButtonX1.Size = New System.Drawing.Size(91, 40)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.TabIndex = 27
        Me.ButtonX1.Tooltip = "حذف عکس"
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
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXReportBTN, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXFinancialBTN, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXWareEvaluationBTN, 7, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXCameraBTN, 10, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXSmsBTN, 13, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXCodeEnterBTN, 16, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBReceiptTypeCode, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 6, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBReceiptTitle, 9, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXReceiptDirectPrint, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBReceiptCounter, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 7, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBWeightingCounter, 10, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TXBWeightingCounterSet, 4, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 7, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.CBXSoftwareStyle, 4, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 15, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.PBXBackgroundPic, 15, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.BTXAddPic, 15, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonX1, 17, 8)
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
        'UCSofwareSeting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "UCSofwareSeting"
        Me.Size = New System.Drawing.Size(974, 440)
        CType(Me.PBXBackgroundPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorMessage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BTXSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BTXExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CBXReportBTN As System.Windows.Forms.CheckBox
    Friend WithEvents CBXFinancialBTN As System.Windows.Forms.CheckBox
    Friend WithEvents CBXWareEvaluationBTN As System.Windows.Forms.CheckBox
    Friend WithEvents CBXCameraBTN As System.Windows.Forms.CheckBox
    Friend WithEvents CBXSmsBTN As System.Windows.Forms.CheckBox
    Friend WithEvents CBXCodeEnterBTN As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TXBReceiptTypeCode As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TXBReceiptTitle As System.Windows.Forms.TextBox
    Friend WithEvents CBXReceiptDirectPrint As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TXBReceiptCounter As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TXBWeightingCounter As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TXBWeightingCounterSet As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CBXSoftwareStyle As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PBXBackgroundPic As System.Windows.Forms.PictureBox
    Friend WithEvents BTXAddPic As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ErrorMessage As System.Windows.Forms.ErrorProvider
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel

End Class
