Imports System.Data.Entity.Core.Objects

Public Class StartTests
    ''' <summary>
    ''' Logs the administrator in and runs atMain in the open main window; True when the login came back
    ''' after the main window closed.
    ''' </summary>
    Private Shared Function LogInAsAdministrator(atMain As Action(Of MainForm)) As Boolean
        ' seen records that the main window opened. loginAgain records that the login form was
        ' still showing after the login click returned.
        Dim seen = False, loginAgain = False
        ' When the main window appears, the callback pumps for 300 ms, runs the test's steps, and
        ' then closes the window if it is still visible, so Program.Start can return.
        Ui.When(Function() Ui.OpenForm(Of MainForm)() IsNot Nothing,
                Sub()
                    seen = True
                    Ui.Pump(300)
                    Dim main = Ui.OpenForm(Of MainForm)()
                    Try
                        atMain(main)
                    Finally
                        If main.Visible Then main.Close()
                    End Try
                End Sub)
        ' The callback gets the login form. After the main window closes, a visible login form
        ' means the program went back to the login, and Exit then ends Program.Start.
        Program.Start(Sub(login)
                          login.TXBPassword.Text = "1"
                          login.BTXLogin.PerformClick()
                          loginAgain = login.Visible
                          If loginAgain Then login.BTXExit.PerformClick()
                      End Sub)
        Assert.True(seen, "the main window did not open")
        Return loginAgain
    End Function

    <Fact>
    Public Sub AdministratorReachesTheMainWindowSwitchesThemeAndUser()
        Ui.Run(Sub()
                   Assert.True(LogInAsAdministrator(Sub(main)
                             Assert.Equal("مدیر سیستم", main.TSLBLUser.Text)
                             Assert.IsType(Of UCGaugeControl)(main.PanelGaugeControl.Controls(0))
                             ' Waits up to 5 seconds for the start picture to become the first
                             ' control in PanelMain.
                             Assert.True(Ui.WaitFor(Function() TypeOf main.PanelMain.Controls.Cast(Of Control).FirstOrDefault Is UCPictureBoxMain, 5))
                             Assert.True(PrjVariant.UserEditSeting)
                             ' The theme is checked on the login form's StyleManager after this
                             ' menu item runs.
                             main.ToolStripMenuItem12.PerformClick()
                             Assert.Equal(DevComponents.DotNetBar.eStyle.VisualStudio2012Dark, BelneNix.My.MyProject.Forms.LoginForm.StyleManager1.ManagerStyle)
                             main.BI_SwitchUser.RaiseClick()
                         End Sub))
                   Assert.Contains("?آیا مطمئن به خروج از کاربری خود هستید", Ui.Messages)
                   ' After switching user, the licence flag is False.
                   Assert.False(PrjVariant.Owzan)
               End Sub)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefused()
        Ui.Run(Sub()
                   Program.Start(Sub(login)
                                     login.TXBPassword.Text = "2"
                                     login.BTXLogin.PerformClick()
                                     Assert.Equal({"نام کاربری یا رمز عبور صحیح نمی باشد"}, Ui.Messages)
                                     Assert.Null(Ui.OpenForm(Of MainForm)())
                                     login.BTXExit.PerformClick()
                                 End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub FirstStartStoresTheDefaultsEncryptedAndShowsDemoMode()
        Ui.Run(Sub()
                   Try
                       ' DeleteSetting throws ArgumentException when the section does not exist.
                       ' Swallowing it lets the test start from no stored settings either way.
                       DeleteSetting("OWN", "BelneNix")
                   Catch ex As ArgumentException
                   End Try
                   Program.Start(Sub(login)
                                     Assert.StartsWith("قفل معتبر شناسایی نشد", login.LBLLockResult.Text)
                                     Assert.Equal("مدیر سیستم", login.CBXUserName.Text)
                                     login.BTXExit.PerformClick()
                                 End Sub)
                   ' The administrator password is held as "1" in memory but is not stored as "1".
                   Assert.NotEqual("1", GetSetting("OWN", "BelneNix", "SysAdminPassword"))
                   Assert.Equal("1", PrjVariant.SysAdminPass)
                   Assert.Equal("", PrjVariant.DataBaseNameUserName)
                   Assert.True(PrjVariant.SqlConnOK)
                   Assert.Null(PrjVariant.SoftPlan)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitOffersTheBackupAndClosesTheProgram()
        Ui.Run(Sub()
                   Program.Connect()
                   Dim db = Program.Db()
                   ' Automatic backup is turned on with "/tmp" as its path, so leaving shows the
                   ' backup question. The Finally turns it off again.
                   db.Update_Backup_Tbl_SoftwareSeting(1, "/tmp", 0, True, New ObjectParameter("RetID", 0))
                   Try
                       ' False is expected: after Exit the login form does not come back.
                       Assert.False(LogInAsAdministrator(Sub(main)
                                              Assert.True(PrjVariant.BackupAuto)
                                              main.BI_Exit.RaiseClick()
                                          End Sub))
                   Finally
                       db.Update_Backup_Tbl_SoftwareSeting(1, "", 0, False, New ObjectParameter("RetID", 0))
                   End Try
                   Assert.Equal({"?آیا مایل به تهیه پشتیبان از بانک اطلاعات قبل از خروج از نرم افزار هستید", "خطایی در حین پشتیبان گیری رخ داده است . لطفا تنظیمات بخش عملیات پشتیبان را کنترل نمایید "}, Ui.Messages)
                   ' Waits up to 5 seconds for the loading window to close.
                   Assert.True(Ui.WaitFor(Function() Application.OpenForms.OfType(Of LoadingForm).Count = 0, 5))
               End Sub)
    End Sub

    ''' <summary>
    ''' The X windows on the display, as xwininfo names them, once the given name shows or the seconds
    ''' have passed. Asked once a second: the program's one-copy check fails on a process that ends
    ''' while it reads the process list.
    ''' </summary>
    Private Shared Function Windows(Optional awaited As String = "", Optional seconds As Integer = 0) As String
        ' Runs seconds + 1 times, the first time without sleeping. The output of the last xwininfo
        ' run is returned even when the awaited name never shows.
        For i = 0 To seconds
            Threading.Thread.Sleep(If(i = 0, 0, 1000))
            Using x = Process.Start(New ProcessStartInfo("xwininfo", "-root -tree") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                Windows = x.StandardOutput.ReadToEnd
                x.WaitForExit()
            End Using
            If Windows.Contains(awaited) Then Exit For
        Next
    End Function

    <Fact>
    Public Sub SecondCopyOfTheProgramIsRefused()
        ' The program path is quoted so a space in it cannot split the argument.
        Dim exe = """" & GetType(LoadingForm).Assembly.Location & """"
        Dim login = """ورود به نرم افزار باسکول"""
        ' The first copy runs under a wrapper that stays beside it and names the file too.
        Dim copies As New List(Of Process) From {Process.Start("bash", "-c 'mono " & exe & "; true'")}
        Try
            ' Waits up to 60 seconds for the first copy's login window title.
            Assert.Contains(login, Windows(login, 60))
            copies.Add(Process.Start("mono", exe))
            ' The refusal's message box shows (its OK button), and the second copy never reaches a login.
            Assert.Contains("""OK""", Windows("""OK""", 30))
            ' Three more seconds give a late second login window time to show before exactly one
            ' is required.
            Threading.Thread.Sleep(3000)
            Assert.Single(Text.RegularExpressions.Regex.Matches(Windows(), login))
        Finally
            For Each copy In copies
                ' pkill -P ends the processes whose parent is this one, such as the program under
                ' the bash wrapper. The process itself is then killed if still running and waited
                ' for.
                Process.Start("pkill", "-P " & copy.Id).WaitForExit()
                If Not copy.HasExited Then copy.Kill()
                copy.WaitForExit()
            Next
        End Try
    End Sub
End Class
