''' <summary>
''' Shows and edits the single company record. On load it copies the first Tbl_CompanyData row into
''' the text boxes and the logo picture box, and keeps that row's ID in CurID. Saving checks
''' PrjVariant.Owzan, validates through Checkdata, and turns the displayed picture into
''' arrayAksShakhs through Insert_pic. It then passes every field, with CurID, to
''' Update_Tbl_CompanyData. Logos come in through Open_Pic, which checks the file's size before
''' showing it, and can be exported as JPEG or reset to the placeholder; shared key handlers
''' highlight the focused box and turn Enter into Tab.
''' </summary>
Public Class UCCompanyData
    ''' <summary>
    ''' ID of the loaded row, set only by loadCurrentCompanyData and narrowed with CInt when passed
    ''' to the update procedure.
    ''' </summary>
    Dim CurID As Long = 0
    Dim CurIDPerson As Long = 0
   
    ''' <summary>
    ''' Output parameter named RetID that is handed to Update_Tbl_CompanyData on each save; being a
    ''' field, the same object is reused across saves.
    ''' </summary>
    Dim Output As New Data.Entity.Core.Objects.ObjectParameter("RetID", 0)
    ''' <summary>
    ''' Logo bytes, filled by Insert_pic right before each save and sent as the logo argument.
    ''' </summary>
    Dim arrayAksShakhs As Byte()

    Private Sub loadCurrentCompanyData()
        Dim PrjDB As New BasculedbEntities(PrjVariant.EntityConnectionString)
        ' The code reads only the first row; if the table is empty, objrs is Nothing and reading
        ' ID raises an exception, so a row must exist before this control loads.
        Dim objrs = PrjDB.Tbl_CompanyData.FirstOrDefault
        CurID = objrs.ID
        TXBCompanyName.Text = objrs.CompanyName
        TXBPhone.Text = objrs.CompanyPhone
        TXBMobile.Text = objrs.ManagerMobile
        TXBRegCode.Text = objrs.RegisterCode
        TXBAddress.Text = objrs.CompanyAddress
        TXBPostalCode.Text = objrs.PostalCode
        TXBBasculeCapacity.Text = objrs.BasculeCapacity
        TXBCompanySlogan.Text = objrs.CompanySlogan
        Dim arr As Byte() = objrs.CompanyLOGO
        If Not arr Is Nothing Then
            ' The stream is left open because an image built with Image.FromStream needs its
            ' stream for as long as the image is used.
            Dim ms As System.IO.MemoryStream = New System.IO.MemoryStream(arr)
            With PBXCompanyPic
                .Image = System.Drawing.Image.FromStream(ms)
                .SizeMode = PictureBoxSizeMode.StretchImage
                .BorderStyle = BorderStyle.Fixed3D
            End With
        Else
            PBXCompanyPic.Image = PBXCompanyPic.InitialImage
        End If
    End Sub

    ''' <summary>
    ''' Both checks always run, so both error icons can show at once; focus moves only to the name
    ''' box, and the capacity error is cleared only by ErrorMessage.Clear after a successful save.
    ''' </summary>
    Private Function Checkdata() As Boolean
        Checkdata = True

        If TXBCompanyName.Text.Trim = "" Then
            ErrorMessage.SetError(TXBCompanyName, "ورود نام شرکت اجباری است")
            Checkdata = False
            TXBCompanyName.Focus()
        Else
            ErrorMessage.SetError(TXBCompanyName, "")
        End If

        ' Val reads the leading number, so an empty box gives 0 and fails; "150" passes while
        ' "151" or "0" fail.
        If (Val(TXBBasculeCapacity.Text) < 1 Or Val(TXBBasculeCapacity.Text) > 150) Then
            ErrorMessage.SetError(TXBBasculeCapacity, "ورود ظرفیت باسکول بین 1 تا 150 تن اجباری است")
            Checkdata = False
        End If
    End Function

    Private Sub TXBCompanyName_GotFocus(ByVal sender As Object, _
                    ByVal e As System.EventArgs) _
                    Handles TXBCompanyName.GotFocus, _
        TXBBasculeCapacity.GotFocus, TXBMobile.GotFocus, TXBPhone.GotFocus, TXBPostalCode.GotFocus, _
        TXBRegCode.GotFocus, TXBAddress.GotFocus, TXBCompanySlogan.GotFocus
        ' sender is typed Object, so BackColor is resolved late-bound on whichever text box raised
        ' the event.
        sender.BackColor = Color.Yellow
    End Sub
    Private Sub TXBCompanyName_LostFocus(ByVal sender As Object, _
                    ByVal e As System.EventArgs) _
                    Handles TXBCompanyName.LostFocus, _
        TXBBasculeCapacity.LostFocus, TXBMobile.LostFocus, TXBPhone.LostFocus, TXBPostalCode.LostFocus, _
        TXBRegCode.LostFocus, TXBAddress.LostFocus, TXBCompanySlogan.LostFocus
        sender.BackColor = Color.White
    End Sub

    Private Sub UCCompanyData_Load(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles MyBase.Load
        loadCurrentCompanyData()
        EnglishtoFarsiLanguageSwitch()
    End Sub

    ''' <summary>
    ''' Enter (character 13) is not numeric, so the first test marks it handled and the second sends
    ''' Tab; Enter is swallowed and moves focus on.
    ''' </summary>
    Private Sub TXBPhone_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
        Handles TXBPostalCode.KeyPress, TXBMobile.KeyPress, TXBPhone.KeyPress, TXBBasculeCapacity.KeyPress
        ' Accept only digits 0 to 9 and the BACKSPACE character.
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> Convert.ToChar(Keys.Back) Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Return) Then
            SendKeys.Send("{Tab}")
        End If
    End Sub

    ''' <summary>
    ''' Free-text boxes accept any key; only Enter is intercepted, turned into Tab and suppressed.
    ''' </summary>
    Private Sub UCCompanyData_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
        Handles MyBase.KeyPress, TXBCompanySlogan.KeyPress, TXBAddress.KeyPress, TXBRegCode.KeyPress, TXBCompanyName.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            SendKeys.Send("{Tab}")
            e.Handled = True
        End If
    End Sub

    Sub Insert_pic()
        Dim ms As New System.IO.MemoryStream
        Try
            ' Whatever image is on screen is stored, including the placeholder; if it cannot be
            ' saved, arrayAksShakhs is cleared so that no earlier logo is stored in its place.
            PBXCompanyPic.Image.Save(ms, PBXCompanyPic.Image.RawFormat)
        Catch ex As Exception
            MsgBox("تصویر انتخاب شده   مناسب نیست")
            arrayAksShakhs = Nothing
            Return
        End Try
        arrayAksShakhs = ms.GetBuffer()
        ms.Close()
    End Sub

    ''' <summary>
    ''' The byte limit is checked from FileInfo before the file is opened as a Bitmap, so oversized
    ''' files are never decoded; the Using block releases the file after its dimensions are read.
    ''' </summary>
    Private Function CheckFileSize(ByVal MaxSizeByte As Integer, ByVal MaxHeight As Integer, ByVal MaxWith As Integer, ByVal FileFullPath As String) As Boolean
        Dim Mfile As New System.IO.FileInfo(FileFullPath)
        If Mfile.Length > MaxSizeByte Then
            MessageBox.Show("اندازه فایل از حد مجاز بیشتر است " & vbNewLine & "حداکثر حجم مجاز فایل " & MaxSizeByte.ToString)
            Return False
        Else
            Using PicFile As Bitmap = New Bitmap(Mfile.FullName)
                If PicFile.Width > MaxWith Or PicFile.Height > MaxHeight Then
                    MessageBox.Show("ابعاد تصویر بزرگتر از حد مجاز است  " & vbNewLine & "حداکثر ابعاد مجاز فایل " & MaxWith.ToString & "*" & MaxHeight.ToString)
                    Return False
                End If
                Return True
            End Using
        End If
    End Function

    Private Sub BTXSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXSave.Click
        ' The Owzan check comes first, so nothing is validated or stored while it is False.
        If PrjVariant.Owzan = False Then
            MessageBox.Show("تایید اعتبار قفل سخت افزاری انجام نشده است")
            Return
        End If
        Dim PrjDB As New BasculedbEntities(PrjVariant.EntityConnectionString)
        If Not Checkdata() Then
            Exit Sub
        End If

        ' The picture is serialized only after validation passes, so a rejected form leaves
        ' arrayAksShakhs unchanged.
        Insert_pic()

        Try
            ' CInt on the capacity is reached only after Checkdata has confirmed a value from 1 to
            ' 150; any failure here or in SaveChanges is caught and shown with the full exception
            ' text.
            PrjDB.Update_Tbl_CompanyData(CInt(CurID), TXBCompanyName.Text, TXBRegCode.Text, TXBAddress.Text, TXBPostalCode.Text, TXBPhone.Text, TXBMobile.Text, False, TXBCompanySlogan.Text, arrayAksShakhs, CInt(TXBBasculeCapacity.Text), Output)
            PrjDB.SaveChanges()
            ErrorMessage.Clear()
            MessageBox.Show("اطلاعات بدرستی ثبت شد")
        Catch ex As Exception
            MessageBox.Show("امکان ثبت اطلاعات وجود ندارد " & Environment.NewLine & ex.ToString)
        End Try

    End Sub

    Private Sub Open_Pic()
        Dim openfile As New OpenFileDialog
        With openfile
            .Title = "درج تصویر"
            ' FilterIndex is 1-based, so 2 preselects the Jpg entry rather than All Picture.
            .Filter = "All Picture(*.jpg,*.bmp,*.gif)|*.jpg;*bmp;*.gif|Jpg Files(*.jpg)|*.jpg" & "|Bmp Files(Bmp)|*.bmp|Gif Files(*.Gif)|*.gif"
            .FilterIndex = 2
            .RestoreDirectory = True
        End With
        If openfile.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The limits are 4,000,000 bytes and 5000 by 5000 pixels; a failing file leaves the
            ' current picture in place.
            If Not CheckFileSize(4000000, 5000, 5000, openfile.FileName) Then
                Exit Sub
            Else
                Dim Myfile As IO.Stream
                Myfile = openfile.OpenFile()
                If Not (Myfile) Is Nothing Then
                    ' The whole file is copied into memory and the Bitmap is built from that copy,
                    ' so closing Myfile afterwards does not affect the displayed image.
                    PBXCompanyPic.Image = New Bitmap(New IO.MemoryStream(New IO.BinaryReader(Myfile).ReadBytes(CInt(Myfile.Length))))
                    Myfile.Close()
                End If
            End If
        End If
    End Sub

    Private Sub BTXAddPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXAddPic.Click
        Open_Pic()
    End Sub

    Private Sub PBXCompanyPic_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PBXCompanyPic.DoubleClick
        Open_Pic()
    End Sub

    Private Sub BTXDowloadPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTXDowloadPic.Click
        Dim SaveImageDialog As New SaveFileDialog()
        With SaveImageDialog
            .Title = "ذخیره عکس"
            .Filter = "Text File *.jpg|*.jpg"
            .FilterIndex = 1
            .FileName = "Company LOGO"
            .RestoreDirectory = True
        End With

        If SaveImageDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim bmp As Bitmap = PBXCompanyPic.Image
            ' Copying into a new Bitmap lets the picture be written as JPEG whatever format it was
            ' loaded in.
            Using bmp2 As Bitmap = New Bitmap(bmp)
                bmp2.Save(SaveImageDialog.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
            End Using ' <- Disposes of bmp2
        End If
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ' Only the display changes here; the stored logo changes only when Save is clicked.
        PBXCompanyPic.Image = PBXCompanyPic.InitialImage
    End Sub

    Private Sub BTXExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTXExit.Click
        ' Clearing the parent's controls removes this control too; the timer flag is set before
        ' Dispose so the background work resumes.
        Me.Parent.Controls.Clear()
        PrjVariant.BackGroundTimerEnable = True
        Me.Dispose()
    End Sub
End Class
