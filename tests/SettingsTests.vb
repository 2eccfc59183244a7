''' <summary>
''' Company data, users and rights, password change, software and backup settings, database settings.
''' </summary>
Public Class SettingsTests
    ''' <summary>
    ''' Expected text after each successful save on the settings pages tested here. It is compared
    ''' exactly, so a change of wording fails every test that uses Saved.
    ''' </summary>
    Private Const Saved = "اطلاعات بدرستی ثبت شد"
    ''' <summary>
    ''' Expected text when a save is tried with PrjVariant.Owzan False.
    ''' SettingsPagesRefuseToSaveWithoutTheLicence expects it from three different pages.
    ''' </summary>
    Private Const NoLicence = "تایید اعتبار قفل سخت افزاری انجام نشده است"

    ''' <summary>Creates a user on the users page with the given rights' check boxes clicked, in order (their names).</summary>
    Private Shared Sub CreateUser(name As String, pass As String, ParamArray rights As String())
        ' Owzan is set True so the save at the end is not refused with NoLicence, which the other
        ' tests show happens when it is False.
        PrjVariant.Owzan = True
        Dim page = Ui.Show(New UCUser)
        page.BTXNew.PerformClick()
        page.TXBUser.Text = name
        page.TXBPass.Text = pass
        For Each r In rights
            ' Controls.Find with True searches nested containers too, and (0) takes the first
            ' match. A misspelt right name throws here and fails the test at once.
            Dim box = CType(page.Controls.Find(r, True)(0), CheckBox)
            ' The box is toggled, not set, so a right that is already ticked gets cleared. In
            ' EditShowsTheUsersOwnRightsAndRefusesAnotherUsersName, clicking CBXEditSeting ticks
            ' the others, and clicking CBXDeleteReceipt next leaves that one off.
            box.Checked = Not box.Checked
        Next
        page.BTXSave.PerformClick()
        ' Only the last entry is checked, because callers may already have collected messages
        ' before the user is created.
        Assert.Equal(Saved, Ui.Messages.Last)
        ' The host form is closed so the next Ui.Show in the caller starts from a fresh page.
        page.FindForm.Close()
    End Sub

    Private Shared Function Unique(prefix As String) As String
        ' The "N" format gives 32 hex digits with no hyphens, and the first 8 are kept. For
        ' example, prefix "u" yields a 9-character name. The names differ on every run, so the
        ' duplicate-name check never trips on leftovers in the shared database.
        Return prefix & Guid.NewGuid.ToString("N").Substring(0, 8)
    End Function

    <Fact>
    Public Sub CompanyDataIsSavedReadBackAndNamesTheMainWindow()
        Ui.Run(Sub()
                   ' Program.Connect is called before any page is shown or any Db() table is read.
                   ' Every test does this except the switch-user one, which goes through
                   ' Program.Start.
                   Program.Connect()
                   PrjVariant.Owzan = True
                   Dim name = Unique("شرکت ")
                   Dim page = Ui.Show(New UCCompanyData)
                   page.TXBCompanyName.Text = name
                   page.TXBPhone.Text = "02112345678"
                   page.TXBBasculeCapacity.Text = "45"
                   ' A 24×12 bitmap cannot be confused with the 100×100 picture seen after a logo
                   ' is removed. Reading 24×12 back therefore proves the image itself was stored.
                   page.PBXCompanyPic.Image = New Bitmap(24, 12)
                   page.BTXSave.PerformClick()
                   ' The whole list is compared, so the save must produce exactly one message and
                   ' no warnings.
                   Assert.Equal({Saved}, Ui.Messages)
                   page.FindForm.Close()

                   ' A new page instance is used so the values come back from storage, not from
                   ' the closed page's text boxes.
                   Dim again = Ui.Show(New UCCompanyData)
                   Assert.Equal(name, again.TXBCompanyName.Text)
                   Assert.Equal("02112345678", again.TXBPhone.Text)
                   Assert.Equal("45", again.TXBBasculeCapacity.Text)
                   Assert.Equal(New Size(24, 12), again.PBXCompanyPic.Image.Size)
                   again.FindForm.Close()

                   ' The main window is expected to show the saved company name as the text of
                   ' ButtonItemMain.
                   LoginAs("مدیر سیستم", "1", Sub(main) Assert.Equal(name, main.ButtonItemMain.Text))
               End Sub)
    End Sub

    <Fact>
    Public Sub CompanyDataRefusesBadCapacityAndDemoMode()
        Ui.Run(Sub()
                   Program.Connect()
                   ' The stored name is captured first so the test can prove at the end that
                   ' neither refused save wrote anything.
                   Dim before = Db().Tbl_CompanyData.First.CompanyName
                   Dim page = Ui.Show(New UCCompanyData)
                   page.TXBCompanyName.Text = Unique("x")
                   ' Owzan is turned off only for the first save, which must be refused with
                   ' NoLicence.
                   PrjVariant.Owzan = False
                   page.BTXSave.PerformClick()
                   Assert.Equal({NoLicence}, Ui.Messages)
                   PrjVariant.Owzan = True
                   ' The previous test stores "45", while "151" must be flagged on the capacity
                   ' box through ErrorMessage.
                   page.TXBBasculeCapacity.Text = "151"
                   page.BTXSave.PerformClick()
                   Assert.NotEqual("", page.ErrorMessage.GetError(page.TXBBasculeCapacity))
                   ' The list still holds only the first NoLicence. The capacity failure is
                   ' reported on the field, not as a message.
                   Assert.Equal({NoLicence}, Ui.Messages)
                   Assert.Equal(before, Db().Tbl_CompanyData.First.CompanyName)
                   page.FindForm.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub NewUserLogsInWithExactlyTheRightsTicked()
        Ui.Run(Sub()
                   Program.Connect()
                   Dim name = Unique("u")
                   ' The two rights start unticked on a new user, so after the toggles exactly
                   ' these two flags must be True in the session. The other six must stay False.
                   CreateUser(name, "123", "CBXEditBaseInformation", "CBXManualWeight")
                   LoginAs(name, "123", Sub(main)
                                            Assert.Equal(name, PrjVariant.CurUserName)
                                            Assert.True(PrjVariant.UserEditBasicData)
                                            Assert.True(PrjVariant.UserEnterManualWeight)
                                            Assert.False(PrjVariant.UserDeleteBasicData)
                                            Assert.False(PrjVariant.UserEditSeting)
                                            Assert.False(PrjVariant.UserDeletRecord)
                                            Assert.False(PrjVariant.UserEditLPNumber)
                                            Assert.False(PrjVariant.UserEditFinancial)
                                            Assert.False(PrjVariant.UserSmsEnable)
                                        End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub UserWithoutSettingsRightGetsAccessDeniedForCompanyData()
        Ui.Run(Sub()
                   Program.Connect()
                   Dim name = Unique("u")
                   ' Without CBXEditSeting the user may edit base information but not settings.
                   CreateUser(name, "123", "CBXEditBaseInformation")
                   LoginAs(name, "123", Sub(main)
                                            main.BI_CompanyData.RaiseClick()
                                            ' The chosen page is expected as the first child of
                                            ' PanelMain; the denied page takes the company page's
                                            ' place.
                                            Assert.IsType(Of UCAccessDenied)(main.PanelMain.Controls(0))
                                            ' The password change stays open to every user.
                                            main.BI_PassChange.RaiseClick()
                                            Assert.IsType(Of UCChangePassword)(main.PanelMain.Controls(0))
                                        End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub UserWithReceiptsCannotBeDeletedOtherUserIs()
        Ui.Run(Sub()
                   Program.Connect()
                   Dim withReceipt = Unique("r")
                   Dim without = Unique("n")
                   CreateUser(withReceipt, "1")
                   CreateUser(without, "1")
                   ' The user is found by name, which is unique, to get the ID the receipt row
                   ' must point to.
                   Dim id = Db().Tbl_User.First(Function(u) u.UserName = withReceipt).ID
                   ' The receipt row is written straight to the table with this user's ID passed
                   ' as parameter {0}. The other ID values are fixed numbers the test database
                   ' must accept.
                   Db().Database.ExecuteSqlCommand("INSERT INTO Tbl_ReceiptData (IDWare, IDPersonSeller, IDPersonBuyer, IDPersonDriver, IDTruckType, IDOrigin, IDDestination, IDUser) VALUES (1, 1, 2, 3, 1, 1, 1, {0})", id)

                   Dim page = Ui.Show(New UCUser)
                   ' The grid is filtered to one user name so Delete acts on that row.
                   Dim deleteUser = Sub(name As String)
                                        ' The old filter is removed first. Otherwise the second
                                        ' call would add a second name condition on top of the
                                        ' first, and no row would match.
                                        page.RGVWare.FilterDescriptors.Clear()
                                        page.RGVWare.FilterDescriptors.Add(New Telerik.WinControls.UI.FilterDescriptor("UserName", Telerik.WinControls.UI.FilterOperator.IsEqualTo, name))
                                        page.BTXDelete.PerformClick()
                                    End Sub
                   deleteUser(withReceipt)
                   ' A user referenced by a receipt must be refused.
                   Assert.Equal("کاربر مورد نظر در لیست قبوض ثبت شده است و امکان حذف وجود ندارد", Ui.Messages.Last)
                   deleteUser(without)
                   Assert.Equal("کاربر مورد نظر حذف گردید", Ui.Messages.Last)
                   page.FindForm.Close()
                   ' The database confirms the refused user is kept and the other one is gone.
                   Assert.True(Db().Tbl_User.Any(Function(u) u.UserName = withReceipt))
                   Assert.False(Db().Tbl_User.Any(Function(u) u.UserName = without))
               End Sub)
    End Sub

    <Fact>
    Public Sub EditShowsTheUsersOwnRightsAndRefusesAnotherUsersName()
        Ui.Run(Sub()
                   Program.Connect()
                   Dim other = Unique("o")
                   Dim name = Unique("s")
                   CreateUser(other, "1")
                   ' The settings right ticks every other right; this user is then left without delete.
                   CreateUser(name, "1", "CBXEditSeting", "CBXDeleteReceipt")
                   Dim page = Ui.Show(New UCUser)
                   ' The filter leaves one row, so Edit loads this user's stored rights into the
                   ' check boxes.
                   page.RGVWare.FilterDescriptors.Add(New Telerik.WinControls.UI.FilterDescriptor("UserName", Telerik.WinControls.UI.FilterOperator.IsEqualTo, name))
                   page.BTXEdit.PerformClick()
                   Assert.True(page.CBXEditSeting.Checked)
                   Assert.False(page.CBXDeleteReceipt.Checked)
                   ' Renaming to another user's name must be refused, with the error shown on
                   ' TXBUser.
                   page.TXBUser.Text = other
                   page.BTXSave.PerformClick()
                   Assert.Equal("نام کاربری تکراری است", page.ErrorMessage.GetError(page.TXBUser))
                   page.TXBUser.Text = name
                   page.BTXSave.PerformClick()
                   ' Three Saved entries come from the two CreateUser calls and the final save.
                   ' The refused rename added none.
                   Assert.Equal({Saved, Saved, Saved}, Ui.Messages)
                   page.FindForm.Close()
                   ' Exactly one user still carries the other name, so the refused save wrote
                   ' nothing.
                   Assert.Equal(1, Db().Tbl_User.Count(Function(u) u.UserName = other))
                   ' DeletRecord is read through Vw_User. False shows that saving the edit kept
                   ' the right that was cleared when the user was created.
                   Assert.False(Db().Vw_User.Single(Function(u) u.UserName = name).DeletRecord)
               End Sub)
    End Sub

    <Fact>
    Public Sub PasswordChangeNeedsTheOldPasswordThenLetsTheUserInWithTheNewOne()
        Ui.Run(Sub()
                   Program.Connect()
                   Dim name = Unique("p")
                   CreateUser(name, "11")
                   LoginAs(name, "11", Sub(main)
                                           ' The list is cleared so Assert.Empty further down sees
                                           ' only what this page produced.
                                           Ui.Messages.Clear()
                                           ' Owzan is set right before the page so the outcome of
                                           ' each save depends only on the passwords typed.
                                           PrjVariant.Owzan = True
                                           main.BI_PassChange.RaiseClick()
                                           Dim page = CType(main.PanelMain.Controls(0), UCChangePassword)
                                           Ui.Pump(100)
                                           ' LBLUserName is checked after Ui.Pump(100) and must
                                           ' show the logged-in user's name.
                                           Assert.Equal(name, page.LBLUserName.Text)
                                           ' "99" is not the old password "11", so the save must
                                           ' flag TXBOldPass.
                                           page.TXBOldPass.Text = "99"
                                           page.TXBNewPass.Text = "22"
                                           page.TXBNewPassRepeat.Text = "22"
                                           page.BTXSave.PerformClick()
                                           Assert.NotEqual("", page.ErrorMessage.GetError(page.TXBOldPass))
                                           page.TXBOldPass.Text = "11"
                                           ' New "22" against repeat "23" must flag the repeat
                                           ' box. Both failures stay on the fields and add no
                                           ' message.
                                           page.TXBNewPassRepeat.Text = "23"
                                           page.BTXSave.PerformClick()
                                           Assert.NotEqual("", page.ErrorMessage.GetError(page.TXBNewPassRepeat))
                                           Assert.Empty(Ui.Messages)
                                           page.TXBNewPassRepeat.Text = "22"
                                           page.BTXSave.PerformClick()
                                           Assert.Equal(Saved, Ui.Messages.Last)
                                       End Sub)
                   ' The list is cleared so the assertion inside the login sees only the refusal
                   ' of the old password.
                   Ui.Messages.Clear()
                   Dim seen = False
                   ' seen becomes True only in this callback, which also closes the MainForm it
                   ' finds. The final assertion therefore needs a main window to have opened after
                   ' the second login attempt.
                   Ui.When(Function() Ui.OpenForm(Of MainForm)() IsNot Nothing,
                           Sub()
                               seen = True
                               Ui.OpenForm(Of MainForm)().Close()
                           End Sub)
                   ' The old password "11" must now be refused with a single message, and the new
                   ' "22" must let the user in.
                   Program.Start(Sub(login)
                                     login.CBXUserName.SelectedItem = name
                                     login.TXBPassword.Text = "11"
                                     login.BTXLogin.PerformClick()
                                     Assert.Equal({"نام کاربری یا رمز عبور صحیح نمی باشد"}, Ui.Messages)
                                     login.TXBPassword.Text = "22"
                                     login.BTXLogin.PerformClick()
                                 End Sub)
                   Assert.True(seen)
               End Sub)
    End Sub

    <Fact>
    Public Sub SectionTurnedOffIsHiddenAtTheNextMainWindowLoad()
        Ui.Run(Sub()
                   Program.Connect()
                   PrjVariant.Owzan = True
                   Dim page = Ui.Show(New UCSofwareSeting)
                   ' The report section starts enabled; the Finally block puts it back so later
                   ' tests still see it.
                   Assert.True(page.CBXReportBTN.Checked)
                   page.CBXReportBTN.Checked = False
                   page.TXBReceiptTitle.Text = "قبض تست"
                   page.BTXSave.PerformClick()
                   Assert.Equal({Saved}, Ui.Messages)
                   page.FindForm.Close()
                   ' Try/Finally restores CBXReportBTN even when an assertion fails, because the
                   ' setting is shared through the database.
                   Try
                       Assert.Equal("قبض تست", Db().Tbl_SoftwareSeting.First.ReceiptTitle)
                       LoginAs("مدیر سیستم", "1", Sub(main)
                                                     Assert.False(main.RB_Report.Visible)
                                                     ' The financial section stays visible, showing that
                                                     ' only the section turned off is hidden.
                                                     Assert.True(main.RB_Financial.Visible)
                                                 End Sub)
                   Finally
                       PrjVariant.Owzan = True
                       Dim back = Ui.Show(New UCSofwareSeting)
                       back.CBXReportBTN.Checked = True
                       back.BTXSave.PerformClick()
                       back.FindForm.Close()
                   End Try
                   ' This confirms the restore reached the table.
                   Assert.True(Db().Tbl_SoftwareSeting.First.Report_BTN_EN)
               End Sub)
    End Sub

    <Fact>
    Public Sub BackupFolderSavedReachesBackupPath()
        Ui.Run(Sub()
                   Program.Connect()
                   PrjVariant.Owzan = True
                   ' A unique folder name lets the test tell the saved path from any earlier
                   ' value.
                   Dim folder = "/tmp/" & Unique("bn-backup-")
                   Dim page = Ui.Show(New UCBackup)
                   page.CBXAutoBackup.Checked = True
                   ' With auto backup on, an empty path must be flagged on the field without any
                   ' message.
                   page.TXBBackupPath.Text = ""
                   page.BTXSave.PerformClick()
                   Assert.NotEqual("", page.ErrorMessage.GetError(page.TXBBackupPath))
                   Assert.Empty(Ui.Messages)
                   page.TXBBackupPath.Text = folder
                   page.TXBBackupPeriod.Text = "7"
                   page.BTXSave.PerformClick()
                   Assert.Equal({Saved}, Ui.Messages)
                   page.FindForm.Close()
                   Try
                       ' These values are cleared so the checks inside the login pass only if
                       ' loading the main window reads them back from the saved settings.
                       PrjVariant.BackupPath = Nothing
                       PrjVariant.BackupAuto = False
                       LoginAs("مدیر سیستم", "1", Sub(main)
                                                     Assert.Equal(folder, PrjVariant.BackupPath)
                                                     Assert.True(PrjVariant.BackupAuto)
                                                 End Sub)
                   Finally
                       ' Other tests leave the program through its exit without the backup question.
                       PrjVariant.Owzan = True
                       Dim back = Ui.Show(New UCBackup)
                       ' Only the check box is changed here, so the stored period of 7 survives,
                       ' as the last assertion checks.
                       back.CBXAutoBackup.Checked = False
                       back.BTXSave.PerformClick()
                       back.FindForm.Close()
                   End Try
                   Assert.Equal(7, Db().Tbl_SoftwareSeting.First.BackupPeriod)
               End Sub)
    End Sub

    <Fact>
    Public Sub SettingsPagesRefuseToSaveWithoutTheLicence()
        Ui.Run(Sub()
                   Program.Connect()
                   PrjVariant.Owzan = False
                   ' The current user's encrypted password is set to match old password "1". That
                   ' way only the Owzan check can stop the save.
                   PrjVariant.CurUserEncryptedPass = CryptionAlgorithm.EncryptTextUsingUTF8("1")
                   Dim pass = Ui.Show(New UCChangePassword)
                   pass.TXBOldPass.Text = "1"
                   pass.TXBNewPass.Text = "5"
                   pass.TXBNewPassRepeat.Text = "5"
                   pass.BTXSave.PerformClick()
                   pass.FindForm.Close()
                   Dim soft = Ui.Show(New UCSofwareSeting)
                   ' The SMS box is toggled so a save would change SMS_BTN_EN. The assertion below
                   ' expects it still True, which requires it to have been True before this test.
                   soft.CBXSmsBTN.Checked = Not soft.CBXSmsBTN.Checked
                   soft.BTXSave.PerformClick()
                   soft.FindForm.Close()
                   Dim backup = Ui.Show(New UCBackup)
                   backup.CBXAutoBackup.Checked = True
                   backup.TXBBackupPath.Text = "/tmp"
                   backup.BTXSave.PerformClick()
                   backup.FindForm.Close()
                   ' One NoLicence per page, in the order the pages were tried.
                   Assert.Equal({NoLicence, NoLicence, NoLicence}, Ui.Messages)
                   Dim row = Db().Tbl_SoftwareSeting.First
                   Assert.False(row.AutoBackup)
                   Assert.True(row.SMS_BTN_EN)
                   ' User 1's stored password still equals the encryption of "1", so the change of
                   ' password was not written.
                   Assert.Equal(CryptionAlgorithm.EncryptTextUsingUTF8("1"), Db().Tbl_User.First(Function(u) u.ID = 1).UserPass)
               End Sub)
    End Sub

    <Fact>
    Public Sub DatabaseSettingsTestTheConnectionAndSaveOnlyUnderTheAdministratorPassword()
        Ui.Run(Sub()
                   Program.Connect()
                   ' The database name comes from the BELNENIX_DB environment variable, or
                   ' "Basculedb" when it is not set.
                   Dim dbName = If(Environment.GetEnvironmentVariable("BELNENIX_DB"), "Basculedb")
                   Dim form As New DataBaseForm
                   form.Show()
                   Ui.Pump(100)
                   ' The default connection must fill the server box with "localhost".
                   form.BTXDefaultConn.PerformClick()
                   Assert.Equal("localhost", form.TXBServerName.Text)
                   form.TXBDatabaseName.Text = "no_such_db"
                   form.BTXTestConn.PerformClick()
                   Assert.StartsWith("ارتباط با بانک برقرار نشد", Ui.Messages.Last)
                   Assert.False(form.BTXSave.Enabled)
                   form.TXBDatabaseName.Text = dbName
                   form.BTXTestConn.PerformClick()
                   Assert.Equal("ارتباط با بانک اطلاعات نرم افزار برقرار شد", Ui.Messages.Last)
                   Assert.True(form.BTXSave.Enabled)
                   form.TXBLockServerName.Text = "localhost"
                   ' With "localhost" as the lock server, the lock test must fail with its
                   ' message.
                   form.BTXTestLock.PerformClick()
                   Assert.Equal("ارتباط با قفل سخت افزاری شبکه برقرار نشد", Ui.Messages.Last)
                   form.TXBLockServerName.Text = ""
                   ' A wrong administrator password "2" must block the save. "1" is accepted
                   ' below.
                   form.TXBSysAdminPass.Text = "2"
                   form.BTXSave.PerformClick()
                   Assert.Equal("رمز عبور مدیر سیستم صحیح نمی باشد", Ui.Messages.Last)
                   form.TXBSysAdminPass.Text = "1"
                   form.BTXSave.PerformClick()
                   Assert.Equal("تنظیمات بانک اطلاعات ذخیره شد", Ui.Messages.Last)
                   ' GetSetting reads what the form stored under application "OWN", section
                   ' "BelneNix". An empty string is returned if the key is missing.
                   Assert.Equal(dbName, GetSetting("OWN", "BelneNix", "DatabaseName", ""))
                   Assert.Equal("localhost", GetSetting("OWN", "BelneNix", "ServerName", ""))
                   form.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub RemovedLogoIsStoredAsTheBlankPlaceholder()
        Ui.Run(Sub()
                   Program.Connect()
                   PrjVariant.Owzan = True
                   Dim page = Ui.Show(New UCCompanyData)
                   page.TXBCompanyName.Text = Unique("شرکت ")
                   page.PBXCompanyPic.Image = New Bitmap(24, 12)
                   ' ButtonX1 removes the picture. After saving, a 100×100 image comes back
                   ' instead of the 24×12 one, so an empty logo is stored as that placeholder.
                   page.ButtonX1.PerformClick()
                   page.BTXSave.PerformClick()
                   Assert.Equal({Saved}, Ui.Messages)
                   page.FindForm.Close()
                   Dim again = Ui.Show(New UCCompanyData)
                   Assert.Equal(New Size(100, 100), again.PBXCompanyPic.Image.Size)
                   again.FindForm.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub UsersPageShowsTheRightsBesideTheList()
        Ui.Run(Sub()
                   Program.Connect()
                   Dim page = Ui.Show(New UCUser)
                   ' The rights group must sit inside the layout panel and not overlap the user
                   ' grid.
                   Assert.True(page.TableLayoutPanel1.ClientRectangle.Contains(page.GroupBox1.Bounds))
                   Assert.False(page.GroupBox1.Bounds.IntersectsWith(page.RGVWare.Bounds))
                   page.FindForm.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub UserAddedInTheSessionIsOfferedAfterSwitchUser()
        Ui.Run(Sub()
                   ' There is no Program.Connect here because Program.Start runs the whole startup
                   ' itself.
                   Dim name = Unique("u")
                   Dim offered As New List(Of String)
                   Ui.When(Function() Ui.OpenForm(Of MainForm)() IsNot Nothing,
                           Sub()
                               ' The user is created while the main window is open, and then
                               ' Switch User returns to the login form.
                               CreateUser(name, "123")
                               Ui.OpenForm(Of MainForm)().BI_SwitchUser.RaiseClick()
                           End Sub)
                   Program.Start(Sub(login)
                                     login.TXBPassword.Text = "1"
                                     login.BTXLogin.PerformClick()
                                     ' The login form's user list is captured here, after the
                                     ' switch, so it must include the user added during the
                                     ' session.
                                     offered.AddRange(login.CBXUserName.Items.Cast(Of String))
                                     ' Exit ends Program.Start so the assertion below can run.
                                     login.BTXExit.PerformClick()
                                 End Sub)
                   Assert.Contains(name, offered)
               End Sub)
    End Sub
End Class
