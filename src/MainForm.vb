' Hosts the main ribbon window of a weighing application. On load it reads the first
' software-settings row and the first company row from the database, and uses them to set the
' ribbon title, which ribbon tabs are visible, and the backup options. Most ribbon buttons then
' swap a single user control into PanelMain. ClearPanelMain always runs first, and a
' UCAccessDenied page replaces the requested page when UserEditSeting is False. Some pages are
' also limited by the value of SoftPlan. The theme menu changes the style manager that lives on
' LoginForm, not one on this form.
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Metro
Imports System.Threading
Imports Telerik.WinControls.UI
Imports Telerik.WinControls
Imports Telerik.WinControls.ShapeSerialization
Imports Telerik.WinControls.Layouts
Imports Telerik.WinControls.Data
Imports Telerik.WinControls.ComponentModel
Imports Telerik.WinControls.Primitives
Imports Telerik.WinControls.Enumerations
Imports Telerik.WinControls.RenderML
Imports System.Net.Mail
Imports AxTINYLib


Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These WithEvents fields let the Handles clauses below attach to the ribbon items, so each
    ''' can share a click handler with its ribbon twin.
    ''' </summary>
    Friend WithEvents ButtonItem32 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem33 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem34 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem35 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem36 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem37 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem38 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem39 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem7 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ItemContainer4 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ButtonItem13 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem40 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem41 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem42 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem43 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem44 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem45 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem46 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonBar12 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonPanel2 As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents ButtonItem5 As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' This timer is Public, unlike the other fields, so code outside this class can reach it
    ''' through the form.
    ''' </summary>
    Public WithEvents TimerCheckNetConn As System.Windows.Forms.Timer
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker

    ''' <summary>
    ''' Hides every caption item on the ribbon strip except the system icon. GetItems with an empty
    ''' name and the SystemCaptionItem type collects all such items.
    ''' </summary>
    Private Sub hidsystemIconOncaptionribbonbar()
        Dim lstItems As ArrayList = RibbonControlMain.RibbonStrip.GetItems("", GetType(SystemCaptionItem))
        For Each systemCaptionItem As SystemCaptionItem In lstItems
            If Not systemCaptionItem.IsSystemIcon Then
                systemCaptionItem.Visible = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' The settings and company data come from the first row of each table, read through a
    ''' short-lived context built from EntityConnectionString. Each *_BTN_EN flag decides whether
    ''' one ribbon tab is visible, and the backup path and auto-backup flag are copied into
    ''' PrjVariant for use elsewhere.
    ''' </summary>
    Private Sub loadCurrentSoftwareseting()
        Using db As New BasculedbEntities(EntityConnectionString)
            Dim swareseting As Tbl_SoftwareSeting = db.Tbl_SoftwareSeting.FirstOrDefault
            Dim corporator As Tbl_CompanyData = db.Tbl_CompanyData.FirstOrDefault
            Me.ButtonItemMain.Text = corporator.CompanyName
            Me.RB_Report.Visible = swareseting.Report_BTN_EN
            Me.RB_WareEvaluation.Visible = swareseting.WareEvaluation_BTN_EN
            Me.RB_Camera.Visible = swareseting.Camera_BTN_EN
            Me.RB_Financial.Visible = swareseting.Financial_BTN_EN
            Me.RB_SMS.Visible = swareseting.SMS_BTN_EN
            PrjVariant.BackupPath = swareseting.BackupDestination
            PrjVariant.BackupAuto = swareseting.AutoBackup
        End Using
    End Sub

    ''' <summary>
    ''' When SwitchUser is True, LoadingForm is left open. On any other close, LoadingForm is closed
    ''' as well.
    ''' </summary>
    Private Sub MainForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If SwitchUser = True Then
        Else
            LoadingForm.Close()
        End If
    End Sub

    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The settings load first, so that tab visibility and backup options are in place before
        ' the form is shown.
        loadCurrentSoftwareseting()
        loadCurrentSMSSeting()

        ' Any existing control is removed before the gauge control is added, so only one
        ' UCGaugeControl fills PanelGaugeControl.
        Me.PanelGaugeControl.Controls.Clear()
        Dim cal As New UCGaugeControl
        cal.Dock = DockStyle.Fill
        Me.PanelGaugeControl.Controls.Add(cal)

        PrjVariant.BackGroundTimerEnable = True

        Me.TSLBLUser.Text = CurUserName

    End Sub

    ''' <summary>
    ''' This one handler serves all fourteen theme menu items. It picks a style by comparing the
    ''' sender's ToString result, which for a ToolStripItem is its Text, against fixed captions.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem1.Click, _
        ToolStripMenuItem2.Click, ToolStripMenuItem3.Click, ToolStripMenuItem4.Click, ToolStripMenuItem5.Click, ToolStripMenuItem6.Click, ToolStripMenuItem7.Click, ToolStripMenuItem8.Click _
    , ToolStripMenuItem9.Click, ToolStripMenuItem10.Click, ToolStripMenuItem11.Click, ToolStripMenuItem12.Click, ToolStripMenuItem13.Click, ToolStripMenuItem14.Click

        Dim mysender As String
        mysender = sender.ToString
        ' For example, clicking the item captioned "Metro" sets eStyle.Metro. A caption that
        ' matches none of the cases leaves the current style unchanged.
        Select Case mysender
            Case Is = "Office 2007 Blue"
                LoginForm.StyleManager1.ManagerStyle = eStyle.Office2007Blue
            Case Is = "Office 2007 Silver"
                LoginForm.StyleManager1.ManagerStyle = eStyle.Office2007Silver
            Case Is = "Office 2007 Black"
                LoginForm.StyleManager1.ManagerStyle = eStyle.Office2007Black
            Case Is = "Office 2007 Vista Glass"
                LoginForm.StyleManager1.ManagerStyle = eStyle.Office2007VistaGlass
            Case Is = "Office 2010 Silver"
                LoginForm.StyleManager1.ManagerStyle = eStyle.Office2010Silver
            Case Is = "Office 2010 Blue"
                LoginForm.StyleManager1.ManagerStyle = eStyle.Office2010Blue
            Case Is = "Office 2010 Black"
                LoginForm.StyleManager1.ManagerStyle = eStyle.Office2010Black
            Case Is = "Windows 7 Blue"
                LoginForm.StyleManager1.ManagerStyle = eStyle.Windows7Blue
            Case Is = "VisualStudio 2010 Blue"
                LoginForm.StyleManager1.ManagerStyle = eStyle.VisualStudio2010Blue
            Case Is = "Metro"
                LoginForm.StyleManager1.ManagerStyle = eStyle.Metro
            Case Is = "VisualStudio 2012 Light"
                LoginForm.StyleManager1.ManagerStyle = eStyle.VisualStudio2012Light
            Case Is = "VisualStudio 2012 Dark"
                LoginForm.StyleManager1.ManagerStyle = eStyle.VisualStudio2012Dark
            Case Is = "Office Mobile 2014"
                LoginForm.StyleManager1.ManagerStyle = eStyle.OfficeMobile2014
            Case Is = "Office 2016"
                LoginForm.StyleManager1.ManagerStyle = eStyle.Office2016
        End Select

    End Sub

    ''' <summary>
    ''' The controls are copied into an array before Clear, and disposed only after they have been
    ''' removed. This way the Controls collection is never changed while it is being walked. With an
    ''' empty panel, the bound Count - 1 is -1, which gives a zero-length array, so the loop does
    ''' nothing.
    ''' </summary>
    Private Sub ClearPanelMain()
        Dim pages(Me.PanelMain.Controls.Count - 1) As Control
        Me.PanelMain.Controls.CopyTo(pages, 0)
        Me.PanelMain.Controls.Clear()
        For Each page As Control In pages
            page.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Opening the password page is the one panel action with no UserEditSeting check; any
    ''' signed-in user reaches UCChangePassword.
    ''' </summary>
    Private Sub BI_PassChange_Click(sender As System.Object, e As System.EventArgs) Handles BI_PassChange.Click, ButtonItem6.Click
        ClearPanelMain()
        Dim addc As New UCChangePassword
        addc.Dock = DockStyle.Fill
        Me.PanelMain.Controls.Add(addc)
    End Sub

    Private Sub BI_CompanyData_Click(sender As System.Object, e As System.EventArgs) Handles BI_CompanyData.Click, ButtonItem18.Click
        ClearPanelMain()
        ' When UserEditSeting is False, UCAccessDenied is shown in place of the company page, so
        ' blocked users still see a page rather than an empty panel.
        Dim addc = If(UserEditSeting = True, New UCCompanyData, New UCAccessDenied)
        addc.Dock = DockStyle.Fill
        Me.PanelMain.Controls.Add(addc)
    End Sub

    Private Sub BI_User_Click(sender As System.Object, e As System.EventArgs) Handles BI_User.Click, ButtonItem20.Click
        ClearPanelMain()
        Dim addc = If(UserEditSeting = True, New UCUser, New UCAccessDenied)
        addc.Dock = DockStyle.Fill
        Me.PanelMain.Controls.Add(addc)
    End Sub

    Private Sub BI_Backup_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub BI_DataBase_Click(sender As System.Object, e As System.EventArgs) Handles BI_DataBase.Click, ButtonItem21.Click
        ClearPanelMain()
        Dim addc = If(UserEditSeting = True, New UCBackup, New UCAccessDenied)
        addc.Dock = DockStyle.Fill
        Me.PanelMain.Controls.Add(addc)
    End Sub

    Private Sub ButtonItem8_Click_1(sender As System.Object, e As System.EventArgs) Handles ButtonItem8.Click, ButtonItem22.Click
        ClearPanelMain()
        Dim addc = If(UserEditSeting = True, New UCSofwareSeting, New UCAccessDenied)
        addc.Dock = DockStyle.Fill
        Me.PanelMain.Controls.Add(addc)
    End Sub

    ''' <summary>
    ''' The SMS settings page opens only for the plans "Adplan" or "Geplan". Any other plan shows a
    ''' message and leaves PanelMain as it was, because ClearPanelMain runs only inside the allowed
    ''' branch.
    ''' </summary>
    Private Sub ButtonItem3_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem3.Click, ButtonItem23.Click
        If SoftPlan = "Adplan" Or SoftPlan = "Geplan" Then
            ClearPanelMain()
            ' Passing the plan check is not enough on its own. The UserEditSeting check still
            ' applies, so an allowed plan can still end in UCAccessDenied.
            Dim addc = If(UserEditSeting = True, New UCSmsSetting, New UCAccessDenied)
            addc.Dock = DockStyle.Fill
            Me.PanelMain.Controls.Add(addc)
        Else
            MessageBox.Show("ورود به این بخش برای پلن فعلی امکان پذیر نمی باشد")
        End If
    End Sub

    Private Sub BI_Indicator_Click(sender As System.Object, e As System.EventArgs) Handles BI_Indicator.Click, ButtonItem26.Click
        ClearPanelMain()
        Dim addc = If(UserEditSeting = True, New UCIndicator, New UCAccessDenied)
        addc.Dock = DockStyle.Fill
        Me.PanelMain.Controls.Add(addc)
    End Sub

    ''' <summary>
    ''' The camera settings page is stricter than the SMS page: only "Geplan" passes. For example,
    ''' an "Adplan" user who clicks here gets the message and keeps the current page.
    ''' </summary>
    Private Sub ButtonItem1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem1.Click, ButtonItem29.Click
        If SoftPlan = "Geplan" Then
            ClearPanelMain()
            Dim addc = If(UserEditSeting = True, New UCCameraSeting, New UCAccessDenied)
            addc.Dock = DockStyle.Fill
            Me.PanelMain.Controls.Add(addc)
        Else
            MessageBox.Show("ورود به این بخش برای پلن فعلی امکان پذیر نمی باشد")
        End If
    End Sub


End Class
