Public Class StartTests
    <Fact>
    Public Sub AdministratorLogsInAndReachesTheMainWindow()
        Ui.Run(Sub()
                   Dim seen As MainForm = Nothing
                   Ui.When(Function() Ui.OpenForm(Of MainForm)() IsNot Nothing,
                           Sub()
                               seen = Ui.OpenForm(Of MainForm)()
                               Ui.Pump(300)
                               Assert.Equal("مدیر سیستم", seen.TSLBLUser.Text)
                               Assert.IsType(Of UCGaugeControl)(seen.PanelGaugeControl.Controls(0))
                               Assert.True(PrjVariant.UserEditSeting)
                               seen.Close()
                           End Sub)
                   Program.Start(Sub(login)
                                     Assert.StartsWith("قفل معتبر شناسایی نشد", login.LBLLockResult.Text)
                                     Assert.Equal("مدیر سیستم", login.CBXUserName.Text)
                                     login.TXBPassword.Text = "1"
                                     login.BTXLogin.PerformClick()
                                 End Sub)
                   Assert.NotNull(seen)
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
End Class
