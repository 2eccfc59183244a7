''' <summary>
''' Edits the database and network-lock connection settings kept in the per-user VB settings store
''' under OWN/BelneNix. On load the stored values fill the controls, with user name and password
''' decrypted through CryptionAlgorithm. Save writes them back, encrypting those two. Testing the
''' database connection disables Save and re-enables it only after a MySQL connection opens, so a
''' failed test leaves Save off. Testing the lock reads the software plan into PrjVariant.SoftPlan,
''' which Save then checks to decide whether a non-local server may be stored.
''' </summary>
Public Class DataBaseForm
    Dim Conn As String
    Dim Entityconn As String
    Private Sub BTXSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXSave.Click
        If PrjVariant.SysAdminPass <> TXBSysAdminPass.Text.Trim Then
            MessageBox.Show("رمز عبور مدیر سیستم صحیح نمی باشد")
        Else
            ' An unchecked server box means a server name other than localhost may be entered.
            ' Only the Adplan and Geplan plans allow that; any other plan aborts here without
            ' saving anything.
            If Not CBXServer.Checked Then
                If PrjVariant.SoftPlan = "Adplan" Or PrjVariant.SoftPlan = "Geplan" Then
                Else
                    MessageBox.Show("ارتباط با بانک اطلاعاتی در پلن فعلی نرم افزار فقط به صورت محلی امکان پذیر است لذا فقط باید گزینه'تنظیمات پیش فرض' را انتخاب نمایید")
                    Exit Sub
                End If
            End If
            SaveSetting("OWN", "BelneNix", "ServerName", TXBServerName.Text.Trim)
            SaveSetting("OWN", "BelneNix", "DatabaseName", TXBDatabaseName.Text.Trim)
            SaveSetting("OWN", "BelneNix", "UserName", CryptionAlgorithm.EncryptTextUsingUTF8(TBXUserName.Text.Trim))
            SaveSetting("OWN", "BelneNix", "PassWord", CryptionAlgorithm.EncryptTextUsingUTF8(TXBPassWord.Text.Trim))
            ' Booleans are stored as their text, True or False, which the load handler converts
            ' back.
            SaveSetting("OWN", "BelneNix", "IsServer", CBXServer.Checked)
            SaveSetting("OWN", "BelneNix", "Windows", CBXWindows.Checked)
            SaveSetting("OWN", "BelneNix", "LockServerName", TXBLockServerName.Text.Trim)
            MessageBox.Show("تنظیمات بانک اطلاعات ذخیره شد")
            ' A wrong admin password or a refused plan never reaches this line, so LoadingForm is
            ' closed only after a completed save.
            LoadingForm.Close()
        End If
    End Sub

    Private Sub BTXTestConn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXTestConn.Click
        ' The MariaDB connector checks User ID and Password; Check Parameters=false keeps stored
        ' procedure calls from reading the server's system tables.
        Conn = "Data Source=" & TXBServerName.Text.Trim & ";Initial Catalog=" & TXBDatabaseName.Text.Trim & ";Persist Security Info=True ;User ID=" & TBXUserName.Text.Trim & ";Password=" & TXBPassWord.Text.Trim & ";Check Parameters=false"
        BTXSave.Enabled = False
        ' The entity connection string wraps Conn with the BasculeModel metadata and is kept in
        ' Entityconn. Only the plain MySQL connection is opened below.
        Dim stb As New Data.Entity.Core.EntityClient.EntityConnectionStringBuilder
        With stb
            .Provider = "MySql.Data.MySqlClient"
            .ProviderConnectionString = Conn.Trim
            .Metadata = "res://*/BasculeModel.csdl|res://*/BasculeModel.ssdl|res://*/BasculeModel.msl"
        End With
        Entityconn = stb.ToString.Trim
        Try
            ' Opening and closing at once serves only as a reachability and login check. Any
            ' failure, including a bad server name, lands in the catch and leaves Save disabled.
            Dim sconn As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection(Conn.Trim)
            sconn.Open()
            sconn.Close()
            BTXSave.Enabled = True
            MessageBox.Show("ارتباط با بانک اطلاعات نرم افزار برقرار شد")
        Catch ex As Exception
            MessageBox.Show("ارتباط با بانک برقرار نشد" & Environment.NewLine & ex.ToString)

        End Try
    End Sub

    Private Sub BTXDefaultConn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXDefaultConn.Click
        TXBServerName.Text = "localhost"
        TXBDatabaseName.Text = "Basculedb"
        TBXUserName.Text = ""
        TXBPassWord.Text = ""
        ' Setting CBXServer fires its CheckedChanged handler only when the value actually changes,
        ' and that handler also makes the server name read-only.
        CBXServer.Checked = True
        CBXWindows.Checked = True
    End Sub

    Private Sub BTXExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXExit.Click
        Me.Close()
    End Sub

    Private Sub CBXServer_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBXServer.CheckedChanged
        ' Checked forces localhost and locks the box, so in this mode the saved server name is
        ' always localhost.
        If CBXServer.Checked Then
            TXBServerName.Text = "localhost"
            TXBServerName.ReadOnly = True
        Else
            TXBServerName.ReadOnly = False
        End If
    End Sub

    Private Sub DataBaseForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim username, password As String
        TXBServerName.Text = GetSetting("OWN", "BelneNix", "ServerName", "")
        TXBDatabaseName.Text = GetSetting("OWN", "BelneNix", "DatabaseName", "")
        username = GetSetting("OWN", "BelneNix", "UserName", "")
        TBXUserName.Text = CryptionAlgorithm.DecryptTextUsingUTF8(username)
        password = GetSetting("OWN", "BelneNix", "PassWord", "")
        TXBPassWord.Text = CryptionAlgorithm.DecryptTextUsingUTF8(password)
        ' GetSetting returns text, which is converted implicitly to Boolean, with True as the
        ' default when nothing is stored. If this changes the box, CheckedChanged overwrites the
        ' server name loaded above with localhost.
        CBXServer.Checked = GetSetting("OWN", "BelneNix", "IsServer", "True")
        CBXWindows.Checked = GetSetting("OWN", "BelneNix", "Windows", "True")
        TXBLockServerName.Text = GetSetting("OWN", "BelneNix", "LockServerName", "")

    End Sub

    Private Sub BTXTestLock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXTestLock.Click
        Try
            ' An empty lock server name does nothing and shows no message.
            If TXBLockServerName.Text.Trim <> "" Then
                AxTiny1.ServerIP = TXBLockServerName.Text.Trim
                AxTiny1.NetWorkINIT = True
                AxTiny1.UserPassWord = "YOUR_TINY_USER_PASSWORD"
                AxTiny1.ShowTinyInfo = True
                If AxTiny1.TinyErrCode = 0 Then 'when Not has error The value should be 0 
                    If AxTiny1.DataPartition.Length >= 6 Then

                        ' Mid is 1-based, so the first six characters become the plan. For
                        ' example, a partition starting with Geplan sets SoftPlan to Geplan, which
                        ' Save accepts for a non-local server. Partitions shorter than six
                        ' characters leave SoftPlan unchanged.
                        PrjVariant.SoftPlan = Mid(AxTiny1.DataPartition, 1, 6).ToString.Trim
                    End If

                    MessageBox.Show("ارتباط با قفل برقرار شد ")
                Else
                    MessageBox.Show("ارتباط با قفل سخت افزاری شبکه برقرار نشد")
                End If
            End If
        Catch ex As Exception
            ' Exceptions from the lock control show the same message as a nonzero error code.
            MessageBox.Show("ارتباط با قفل سخت افزاری شبکه برقرار نشد")
        End Try
    End Sub
End Class
