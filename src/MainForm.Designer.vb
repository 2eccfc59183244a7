<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.RibbonControlMain = New DevComponents.DotNetBar.RibbonControl()
        Me.Office2007StartButton = New DevComponents.DotNetBar.Office2007StartButton()
        Me.RibbonTabItemMain = New DevComponents.DotNetBar.RibbonTabItem()
        Me.RibbonPanelMain = New DevComponents.DotNetBar.RibbonPanel()
        Me.RB_Receipt = New DevComponents.DotNetBar.RibbonBar()
        Me.BI_Receipt = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonBar11 = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItem10 = New DevComponents.DotNetBar.ButtonItem()
        Me.RB_Report = New DevComponents.DotNetBar.RibbonBar()
        Me.BI_Report = New DevComponents.DotNetBar.ButtonItem()
        Me.RB_Financial = New DevComponents.DotNetBar.RibbonBar()
        Me.BI_Financial = New DevComponents.DotNetBar.ButtonItem()
        Me.RB_WareEvaluation = New DevComponents.DotNetBar.RibbonBar()
        Me.BI_WareEvaluation = New DevComponents.DotNetBar.ButtonItem()
        Me.RB_Camera = New DevComponents.DotNetBar.RibbonBar()
        Me.BI_Camera = New DevComponents.DotNetBar.ButtonItem()
        Me.RB_SMS = New DevComponents.DotNetBar.RibbonBar()
        Me.BI_SMS = New DevComponents.DotNetBar.ButtonItem()
        Me.RB_SwitchUser = New DevComponents.DotNetBar.RibbonBar()
        Me.BI_SwitchUser = New DevComponents.DotNetBar.ButtonItem()
        Me.RB_Exit = New DevComponents.DotNetBar.RibbonBar()
        Me.BI_Exit = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonTabItem1 = New DevComponents.DotNetBar.RibbonTabItem()
        Me.RibbonPanel1 = New DevComponents.DotNetBar.RibbonPanel()
        Me.RibbonBar10 = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItem16 = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonBar9 = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItem15 = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonBar8 = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItem14 = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonBar5 = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItem19 = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonBar6 = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItem12 = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonBar7 = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItem11 = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonBar12 = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonBar4 = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItem9 = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonTabItem2 = New DevComponents.DotNetBar.RibbonTabItem()
        Me.RibbonPanel2 = New DevComponents.DotNetBar.RibbonPanel()
        Me.RB_PassChange = New DevComponents.DotNetBar.RibbonBar()
        Me.BI_PassChange = New DevComponents.DotNetBar.ButtonItem()
        Me.RB_CompantData = New DevComponents.DotNetBar.RibbonBar()
        Me.BI_CompanyData = New DevComponents.DotNetBar.ButtonItem()
        Me.RB_User = New DevComponents.DotNetBar.RibbonBar()
        Me.BI_User = New DevComponents.DotNetBar.ButtonItem()
        Me.RB_DataBase = New DevComponents.DotNetBar.RibbonBar()
        Me.BI_DataBase = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonBar3 = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItem8 = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonBar2 = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem()
        Me.RB_Indicator = New DevComponents.DotNetBar.RibbonBar()
        Me.BI_Indicator = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonBar1 = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem()
        Me.RB_GateControl = New DevComponents.DotNetBar.RibbonBar()
        Me.BI_GateControl = New DevComponents.DotNetBar.ButtonItem()
        Me.ItemContainer4 = New DevComponents.DotNetBar.ItemContainer()
        Me.ButtonItemMain = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem7 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem46 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem13 = New DevComponents.DotNetBar.ButtonItem()
        Me.ItemContainer1 = New DevComponents.DotNetBar.ItemContainer()
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem40 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem38 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem41 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem44 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem42 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem43 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem45 = New DevComponents.DotNetBar.ButtonItem()
        Me.ItemContainer2 = New DevComponents.DotNetBar.ItemContainer()
        Me.ButtonItem17 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem32 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem33 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem34 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem35 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem36 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem37 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem39 = New DevComponents.DotNetBar.ButtonItem()
        Me.ItemContainer3 = New DevComponents.DotNetBar.ItemContainer()
        Me.ButtonItem31 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem6 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem18 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem20 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem21 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem22 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem23 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem26 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem29 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem30 = New DevComponents.DotNetBar.ButtonItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.TSLBL_UserTitle = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TSLBLUser = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TSLBL_StyleTitle = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TSDDB_StyleSelect = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SmsRemain = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelMain = New System.Windows.Forms.Panel()
        Me.PanelGaugeControl = New System.Windows.Forms.Panel()
        Me.DateTimeTimer = New System.Windows.Forms.Timer(Me.components)
        Me.BackGroundTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SmsTimer = New System.Windows.Forms.Timer(Me.components)
        Me.TimerCheckNetConn = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.AxTiny1 = New AxTINYLib.AxTiny()
        CType(Me.AxTiny1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RibbonControlMain.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RibbonControlMain
        '
        Me.RibbonControlMain.Dock = System.Windows.Forms.DockStyle.Top
        Me.RibbonControlMain.Name = "RibbonControlMain"
        Me.RibbonControlMain.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RibbonControlMain.Size = New System.Drawing.Size(1024, 150)
        Me.RibbonControlMain.TabIndex = 0
        Me.RibbonControlMain.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Office2007StartButton, Me.RibbonTabItemMain, Me.RibbonTabItem1, Me.RibbonTabItem2})
        Me.RibbonControlMain.Controls.Add(Me.RibbonPanelMain)
        Me.RibbonControlMain.Controls.Add(Me.RibbonPanel1)
        Me.RibbonControlMain.Controls.Add(Me.RibbonPanel2)
        '
        'Office2007StartButton
        '
        Me.Office2007StartButton.Name = "Office2007StartButton"
        Me.Office2007StartButton.Text = "منو"
        Me.Office2007StartButton.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer4, Me.ItemContainer1, Me.ItemContainer2, Me.ItemContainer3})
        '
        'ItemContainer4
        '
        Me.ItemContainer4.Name = "ItemContainer4"
        Me.ItemContainer4.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItemMain, Me.ButtonItem7, Me.ButtonItem46, Me.ButtonItem13})
        '
        'ButtonItemMain
        '
        Me.ButtonItemMain.Name = "ButtonItemMain"
        '
        'ButtonItem7
        '
        Me.ButtonItem7.Name = "ButtonItem7"
        Me.ButtonItem7.Text = "درباره نرم افزار"
        '
        'ButtonItem46
        '
        Me.ButtonItem46.Name = "ButtonItem46"
        Me.ButtonItem46.Text = "تغییر کاربر"
        '
        'ButtonItem13
        '
        Me.ButtonItem13.Name = "ButtonItem13"
        Me.ButtonItem13.Text = "خروج"
        '
        'ItemContainer1
        '
        Me.ItemContainer1.Name = "ItemContainer1"
        Me.ItemContainer1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem2, Me.ButtonItem40, Me.ButtonItem38, Me.ButtonItem41, Me.ButtonItem44, Me.ButtonItem42, Me.ButtonItem43, Me.ButtonItem45})
        '
        'ButtonItem2
        '
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Text = "عملیات"
        '
        'ButtonItem40
        '
        Me.ButtonItem40.Name = "ButtonItem40"
        Me.ButtonItem40.Text = "صدور قبض"
        '
        'ButtonItem38
        '
        Me.ButtonItem38.Name = "ButtonItem38"
        Me.ButtonItem38.Text = "قبض سریع"
        '
        'ButtonItem41
        '
        Me.ButtonItem41.Name = "ButtonItem41"
        Me.ButtonItem41.Text = "گزارش قبض ها"
        '
        'ButtonItem44
        '
        Me.ButtonItem44.Name = "ButtonItem44"
        Me.ButtonItem44.Text = "گزارش مالی"
        '
        'ButtonItem42
        '
        Me.ButtonItem42.Name = "ButtonItem42"
        Me.ButtonItem42.Text = "ارزیابی کالا"
        '
        'ButtonItem43
        '
        Me.ButtonItem43.Name = "ButtonItem43"
        Me.ButtonItem43.Text = "دوربین"
        '
        'ButtonItem45
        '
        Me.ButtonItem45.Name = "ButtonItem45"
        Me.ButtonItem45.Text = "پیامک"
        '
        'ItemContainer2
        '
        Me.ItemContainer2.Name = "ItemContainer2"
        Me.ItemContainer2.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem17, Me.ButtonItem32, Me.ButtonItem33, Me.ButtonItem34, Me.ButtonItem35, Me.ButtonItem36, Me.ButtonItem37, Me.ButtonItem5, Me.ButtonItem39})
        '
        'ButtonItem17
        '
        Me.ButtonItem17.Name = "ButtonItem17"
        Me.ButtonItem17.Text = "اطلاعات پایه"
        '
        'ButtonItem32
        '
        Me.ButtonItem32.Name = "ButtonItem32"
        Me.ButtonItem32.Text = "کالا"
        '
        'ButtonItem33
        '
        Me.ButtonItem33.Name = "ButtonItem33"
        Me.ButtonItem33.Text = "فروشنده"
        '
        'ButtonItem34
        '
        Me.ButtonItem34.Name = "ButtonItem34"
        Me.ButtonItem34.Text = "خریدار"
        '
        'ButtonItem35
        '
        Me.ButtonItem35.Name = "ButtonItem35"
        Me.ButtonItem35.Text = "راننده"
        '
        'ButtonItem36
        '
        Me.ButtonItem36.Name = "ButtonItem36"
        Me.ButtonItem36.Text = "نوع خودرو"
        '
        'ButtonItem37
        '
        Me.ButtonItem37.Name = "ButtonItem37"
        Me.ButtonItem37.Text = "مبدا و مقصد"
        '
        'ButtonItem5
        '
        Me.ButtonItem5.Name = "ButtonItem5"
        Me.ButtonItem5.Text = "اشخاص"
        '
        'ButtonItem39
        '
        Me.ButtonItem39.Name = "ButtonItem39"
        Me.ButtonItem39.Text = "گروه های ارزیابی کالا"
        '
        'ItemContainer3
        '
        Me.ItemContainer3.Name = "ItemContainer3"
        Me.ItemContainer3.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem31, Me.ButtonItem6, Me.ButtonItem18, Me.ButtonItem20, Me.ButtonItem21, Me.ButtonItem22, Me.ButtonItem23, Me.ButtonItem26, Me.ButtonItem29, Me.ButtonItem30})
        '
        'ButtonItem31
        '
        Me.ButtonItem31.Name = "ButtonItem31"
        Me.ButtonItem31.Text = "تنظیمات"
        '
        'ButtonItem6
        '
        Me.ButtonItem6.Name = "ButtonItem6"
        Me.ButtonItem6.Text = "تغییر رمز عبور"
        '
        'ButtonItem18
        '
        Me.ButtonItem18.Name = "ButtonItem18"
        Me.ButtonItem18.Text = "مشخصات شرکت"
        '
        'ButtonItem20
        '
        Me.ButtonItem20.Name = "ButtonItem20"
        Me.ButtonItem20.Text = "کاربران"
        '
        'ButtonItem21
        '
        Me.ButtonItem21.Name = "ButtonItem21"
        Me.ButtonItem21.Text = "پشتیبان گیری"
        '
        'ButtonItem22
        '
        Me.ButtonItem22.Name = "ButtonItem22"
        Me.ButtonItem22.Text = "تنظیمات نرم افزار"
        '
        'ButtonItem23
        '
        Me.ButtonItem23.Name = "ButtonItem23"
        Me.ButtonItem23.Text = "تنظیمات پیامک"
        '
        'ButtonItem26
        '
        Me.ButtonItem26.Name = "ButtonItem26"
        Me.ButtonItem26.Text = "تنظیمات نمایشگر"
        '
        'ButtonItem29
        '
        Me.ButtonItem29.Name = "ButtonItem29"
        Me.ButtonItem29.Text = "تنظیمات دوربین"
        '
        'ButtonItem30
        '
        Me.ButtonItem30.Name = "ButtonItem30"
        Me.ButtonItem30.Text = "کنترل راهبند"
        '
        'RibbonTabItemMain
        '
        Me.RibbonTabItemMain.Name = "RibbonTabItemMain"
        Me.RibbonTabItemMain.Panel = Me.RibbonPanelMain
        Me.RibbonTabItemMain.Text = "عملیات"
        '
        'RibbonPanelMain
        '
        Me.RibbonPanelMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanelMain.Name = "RibbonPanelMain"
        Me.RibbonPanelMain.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RibbonPanelMain.Controls.AddRange(New System.Windows.Forms.Control() {Me.RB_Receipt, Me.RibbonBar11, Me.RB_Report, Me.RB_Financial, Me.RB_WareEvaluation, Me.RB_Camera, Me.RB_SMS, Me.RB_SwitchUser, Me.RB_Exit})
        '
        'RB_Receipt
        '
        Me.RB_Receipt.Name = "RB_Receipt"
        Me.RB_Receipt.Text = "قبض"
        Me.RB_Receipt.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BI_Receipt})
        '
        'BI_Receipt
        '
        Me.BI_Receipt.Name = "BI_Receipt"
        Me.BI_Receipt.Text = "صدور قبض"
        '
        'RibbonBar11
        '
        Me.RibbonBar11.Name = "RibbonBar11"
        Me.RibbonBar11.Text = "قبض سریع"
        Me.RibbonBar11.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem10})
        '
        'ButtonItem10
        '
        Me.ButtonItem10.Name = "ButtonItem10"
        Me.ButtonItem10.Text = "قبض سریع"
        '
        'RB_Report
        '
        Me.RB_Report.Name = "RB_Report"
        Me.RB_Report.Text = "گزارش"
        Me.RB_Report.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BI_Report})
        '
        'BI_Report
        '
        Me.BI_Report.Name = "BI_Report"
        Me.BI_Report.Text = "گزارش قبض ها"
        '
        'RB_Financial
        '
        Me.RB_Financial.Name = "RB_Financial"
        Me.RB_Financial.Text = "مالی"
        Me.RB_Financial.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BI_Financial})
        '
        'BI_Financial
        '
        Me.BI_Financial.Name = "BI_Financial"
        Me.BI_Financial.Text = "گزارش مالی"
        '
        'RB_WareEvaluation
        '
        Me.RB_WareEvaluation.Name = "RB_WareEvaluation"
        Me.RB_WareEvaluation.Text = "ارزیابی"
        Me.RB_WareEvaluation.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BI_WareEvaluation})
        '
        'BI_WareEvaluation
        '
        Me.BI_WareEvaluation.Name = "BI_WareEvaluation"
        Me.BI_WareEvaluation.Text = "ارزیابی کالا"
        '
        'RB_Camera
        '
        Me.RB_Camera.Name = "RB_Camera"
        Me.RB_Camera.Text = "دوربین"
        Me.RB_Camera.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BI_Camera})
        '
        'BI_Camera
        '
        Me.BI_Camera.Name = "BI_Camera"
        Me.BI_Camera.Text = "دوربین"
        '
        'RB_SMS
        '
        Me.RB_SMS.Name = "RB_SMS"
        Me.RB_SMS.Text = "پیامک"
        Me.RB_SMS.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BI_SMS})
        '
        'BI_SMS
        '
        Me.BI_SMS.Name = "BI_SMS"
        Me.BI_SMS.Text = "پیامک"
        '
        'RB_SwitchUser
        '
        Me.RB_SwitchUser.Name = "RB_SwitchUser"
        Me.RB_SwitchUser.Text = "کاربر"
        Me.RB_SwitchUser.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BI_SwitchUser})
        '
        'BI_SwitchUser
        '
        Me.BI_SwitchUser.Name = "BI_SwitchUser"
        Me.BI_SwitchUser.Text = "تغییر کاربر"
        '
        'RB_Exit
        '
        Me.RB_Exit.Name = "RB_Exit"
        Me.RB_Exit.Text = "خروج"
        Me.RB_Exit.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BI_Exit})
        '
        'BI_Exit
        '
        Me.BI_Exit.Name = "BI_Exit"
        Me.BI_Exit.Text = "خروج"
        '
        'RibbonTabItem1
        '
        Me.RibbonTabItem1.Name = "RibbonTabItem1"
        Me.RibbonTabItem1.Panel = Me.RibbonPanel1
        Me.RibbonTabItem1.Text = "اطلاعات پایه"
        '
        'RibbonPanel1
        '
        Me.RibbonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel1.Name = "RibbonPanel1"
        Me.RibbonPanel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RibbonPanel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.RibbonBar10, Me.RibbonBar9, Me.RibbonBar8, Me.RibbonBar5, Me.RibbonBar6, Me.RibbonBar7, Me.RibbonBar12, Me.RibbonBar4})
        '
        'RibbonBar10
        '
        Me.RibbonBar10.Name = "RibbonBar10"
        Me.RibbonBar10.Text = "کالا"
        Me.RibbonBar10.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem16})
        '
        'ButtonItem16
        '
        Me.ButtonItem16.Name = "ButtonItem16"
        Me.ButtonItem16.Text = "کالا"
        '
        'RibbonBar9
        '
        Me.RibbonBar9.Name = "RibbonBar9"
        Me.RibbonBar9.Text = "فروشنده"
        Me.RibbonBar9.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem15})
        '
        'ButtonItem15
        '
        Me.ButtonItem15.Name = "ButtonItem15"
        Me.ButtonItem15.Text = "فروشنده"
        '
        'RibbonBar8
        '
        Me.RibbonBar8.Name = "RibbonBar8"
        Me.RibbonBar8.Text = "خریدار"
        Me.RibbonBar8.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem14})
        '
        'ButtonItem14
        '
        Me.ButtonItem14.Name = "ButtonItem14"
        Me.ButtonItem14.Text = "خریدار"
        '
        'RibbonBar5
        '
        Me.RibbonBar5.Name = "RibbonBar5"
        Me.RibbonBar5.Text = "راننده"
        Me.RibbonBar5.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem19})
        '
        'ButtonItem19
        '
        Me.ButtonItem19.Name = "ButtonItem19"
        Me.ButtonItem19.Text = "راننده"
        '
        'RibbonBar6
        '
        Me.RibbonBar6.Name = "RibbonBar6"
        Me.RibbonBar6.Text = "نوع خودرو"
        Me.RibbonBar6.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem12})
        '
        'ButtonItem12
        '
        Me.ButtonItem12.Name = "ButtonItem12"
        Me.ButtonItem12.Text = "نوع خودرو"
        '
        'RibbonBar7
        '
        Me.RibbonBar7.Name = "RibbonBar7"
        Me.RibbonBar7.Text = "مبدا و مقصد"
        Me.RibbonBar7.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem11})
        '
        'ButtonItem11
        '
        Me.ButtonItem11.Name = "ButtonItem11"
        Me.ButtonItem11.Text = "مبدا و مقصد"
        '
        'RibbonBar12
        '
        Me.RibbonBar12.Name = "RibbonBar12"
        Me.RibbonBar12.Text = "اشخاص"
        Me.RibbonBar12.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem4})
        '
        'ButtonItem4
        '
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.Text = "اشخاص"
        '
        'RibbonBar4
        '
        Me.RibbonBar4.Name = "RibbonBar4"
        Me.RibbonBar4.Text = "گروه ارزیابی"
        Me.RibbonBar4.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem9})
        '
        'ButtonItem9
        '
        Me.ButtonItem9.Name = "ButtonItem9"
        Me.ButtonItem9.Text = "گروه های ارزیابی کالا"
        '
        'RibbonTabItem2
        '
        Me.RibbonTabItem2.Name = "RibbonTabItem2"
        Me.RibbonTabItem2.Panel = Me.RibbonPanel2
        Me.RibbonTabItem2.Text = "تنظیمات"
        '
        'RibbonPanel2
        '
        Me.RibbonPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel2.Name = "RibbonPanel2"
        Me.RibbonPanel2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RibbonPanel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.RB_PassChange, Me.RB_CompantData, Me.RB_User, Me.RB_DataBase, Me.RibbonBar3, Me.RibbonBar2, Me.RB_Indicator, Me.RibbonBar1, Me.RB_GateControl})
        '
        'RB_PassChange
        '
        Me.RB_PassChange.Name = "RB_PassChange"
        Me.RB_PassChange.Text = "رمز عبور"
        Me.RB_PassChange.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BI_PassChange})
        '
        'BI_PassChange
        '
        Me.BI_PassChange.Name = "BI_PassChange"
        Me.BI_PassChange.Text = "تغییر رمز عبور"
        '
        'RB_CompantData
        '
        Me.RB_CompantData.Name = "RB_CompantData"
        Me.RB_CompantData.Text = "شرکت"
        Me.RB_CompantData.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BI_CompanyData})
        '
        'BI_CompanyData
        '
        Me.BI_CompanyData.Name = "BI_CompanyData"
        Me.BI_CompanyData.Text = "مشخصات شرکت"
        '
        'RB_User
        '
        Me.RB_User.Name = "RB_User"
        Me.RB_User.Text = "کاربران"
        Me.RB_User.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BI_User})
        '
        'BI_User
        '
        Me.BI_User.Name = "BI_User"
        Me.BI_User.Text = "کاربران"
        '
        'RB_DataBase
        '
        Me.RB_DataBase.Name = "RB_DataBase"
        Me.RB_DataBase.Text = "پشتیبان"
        Me.RB_DataBase.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BI_DataBase})
        '
        'BI_DataBase
        '
        Me.BI_DataBase.Name = "BI_DataBase"
        Me.BI_DataBase.Text = "پشتیبان گیری"
        '
        'RibbonBar3
        '
        Me.RibbonBar3.Name = "RibbonBar3"
        Me.RibbonBar3.Text = "نرم افزار"
        Me.RibbonBar3.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem8})
        '
        'ButtonItem8
        '
        Me.ButtonItem8.Name = "ButtonItem8"
        Me.ButtonItem8.Text = "تنظیمات نرم افزار"
        '
        'RibbonBar2
        '
        Me.RibbonBar2.Name = "RibbonBar2"
        Me.RibbonBar2.Text = "پیامک"
        Me.RibbonBar2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem3})
        '
        'ButtonItem3
        '
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.Text = "تنظیمات پیامک"
        '
        'RB_Indicator
        '
        Me.RB_Indicator.Name = "RB_Indicator"
        Me.RB_Indicator.Text = "نمایشگر"
        Me.RB_Indicator.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BI_Indicator})
        '
        'BI_Indicator
        '
        Me.BI_Indicator.Name = "BI_Indicator"
        Me.BI_Indicator.Text = "تنظیمات نمایشگر"
        '
        'RibbonBar1
        '
        Me.RibbonBar1.Name = "RibbonBar1"
        Me.RibbonBar1.Text = "دوربین"
        Me.RibbonBar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem1})
        '
        'ButtonItem1
        '
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.Text = "تنظیمات دوربین"
        '
        'RB_GateControl
        '
        Me.RB_GateControl.Name = "RB_GateControl"
        Me.RB_GateControl.Text = "راهبند"
        Me.RB_GateControl.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BI_GateControl})
        '
        'BI_GateControl
        '
        Me.BI_GateControl.Name = "BI_GateControl"
        Me.BI_GateControl.Text = "کنترل راهبند"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSLBL_UserTitle, Me.TSLBLUser, Me.ToolStripStatusLabel3, Me.TSLBL_StyleTitle, Me.TSDDB_StyleSelect, Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel7, Me.ToolStripStatusLabel4, Me.SmsRemain, Me.ToolStripStatusLabel6})
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StatusStrip1.TabIndex = 2
        '
        'TSLBL_UserTitle
        '
        Me.TSLBL_UserTitle.Name = "TSLBL_UserTitle"
        Me.TSLBL_UserTitle.Text = "کاربر جاری :"
        '
        'TSLBLUser
        '
        Me.TSLBLUser.Name = "TSLBLUser"
        Me.TSLBLUser.Text = ""
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Text = "|"
        '
        'TSLBL_StyleTitle
        '
        Me.TSLBL_StyleTitle.Name = "TSLBL_StyleTitle"
        Me.TSLBL_StyleTitle.Text = "پوسته :"
        '
        'TSDDB_StyleSelect
        '
        Me.TSDDB_StyleSelect.Name = "TSDDB_StyleSelect"
        Me.TSDDB_StyleSelect.Text = "انتخاب پوسته"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Text = "تاریخ :"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Text = ""
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Text = "ساعت :"
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Text = ""
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Text = "اعتبار پیامک :"
        '
        'SmsRemain
        '
        Me.SmsRemain.Name = "SmsRemain"
        Me.SmsRemain.Text = ""
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Text = ""
        Me.TSDDB_StyleSelect.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14})
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Text = "Office 2007 Blue"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Text = "Office 2007 Silver"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Text = "Office 2007 Black"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Text = "Office 2007 Vista Glass"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Text = "Office 2010 Silver"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Text = "Office 2010 Blue"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Text = "Office 2010 Black"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Text = "Windows 7 Blue"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Text = "VisualStudio 2010 Blue"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Text = "Metro"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Text = "VisualStudio 2012 Light"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Text = "VisualStudio 2012 Dark"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Text = "Office Mobile 2014"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Text = "Office 2016"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 75.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.PanelMain, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelGaugeControl, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'PanelMain
        '
        Me.PanelMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelMain.Name = "PanelMain"
        '
        'PanelGaugeControl
        '
        Me.PanelGaugeControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelGaugeControl.Name = "PanelGaugeControl"
        '
        'DateTimeTimer
        '
        Me.DateTimeTimer.Enabled = True
        Me.DateTimeTimer.Interval = 1000
        '
        'BackGroundTimer
        '
        Me.BackGroundTimer.Enabled = True
        Me.BackGroundTimer.Interval = 500
        '
        'SmsTimer
        '
        Me.SmsTimer.Enabled = True
        Me.SmsTimer.Interval = 10000
        '
        'TimerCheckNetConn
        '
        Me.TimerCheckNetConn.Interval = 10000
        '
        'AxTiny1
        '
        Me.AxTiny1.Enabled = True
        Me.AxTiny1.Name = "AxTiny1"
        Me.AxTiny1.Visible = False
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.RibbonControlMain)
        Me.Controls.Add(Me.AxTiny1)
        Me.Name = "MainForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "نرم افزار باسکول"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.AxTiny1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RibbonControlMain.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents RibbonControlMain As DevComponents.DotNetBar.RibbonControl
    Friend WithEvents RibbonPanelMain As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents RB_Exit As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents Office2007StartButton As DevComponents.DotNetBar.Office2007StartButton
    Friend WithEvents RibbonTabItemMain As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents ButtonItemMain As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RB_SwitchUser As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents BI_Exit As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BI_SwitchUser As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RB_WareEvaluation As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents RB_Camera As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents BI_Camera As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RB_Financial As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents BI_Financial As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RB_SMS As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents BI_SMS As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BI_WareEvaluation As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents TSLBL_UserTitle As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TSLBLUser As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TSLBL_StyleTitle As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TSDDB_StyleSelect As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PanelGaugeControl As System.Windows.Forms.Panel
    Friend WithEvents PanelMain As System.Windows.Forms.Panel
    Friend WithEvents RB_Report As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents RibbonPanel1 As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents RibbonTabItem1 As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents RibbonTabItem2 As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents RB_GateControl As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents BI_GateControl As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonBar1 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RB_Indicator As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents BI_Indicator As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonBar2 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonBar3 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ButtonItem8 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RB_DataBase As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents BI_DataBase As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RB_User As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents BI_User As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RB_CompantData As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents BI_CompanyData As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RB_PassChange As DevComponents.DotNetBar.RibbonBar
End Class
