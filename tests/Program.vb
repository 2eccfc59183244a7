''' <summary>
''' Starts the program the way My.Application does: the splash form reads the lock and the registry,
''' builds the connection strings and opens the login.
''' </summary>
Public Module Program
    ''' <summary>
    ''' Shows the splash form and runs atLogin once the login window is open (inside its modal loop).
    ''' Returns when the splash form's start-up has finished.
    ''' </summary>
    Public Sub Start(atLogin As Action(Of LoginForm))
        Dim finished = False
        Ui.When(Function() Ui.OpenForm(Of LoginForm)() IsNot Nothing,
                Sub()
                    Try
                        atLogin(Ui.OpenForm(Of LoginForm)())
                    Finally
                        finished = True
                    End Try
                End Sub)
        ' A developer may point the tests at a database of their own (BELNENIX_DB, see .ci/db).
        If Environment.GetEnvironmentVariable("BELNENIX_DB") IsNot Nothing Then SaveSetting("OWN", "BelneNix", "DatabaseName", Environment.GetEnvironmentVariable("BELNENIX_DB"))
        BelneNix.My.MyProject.Forms.LoadingForm.Show()
        Assert.True(Ui.WaitFor(Function() finished, 60), "the login window did not open")
        Ui.Pump(100)
    End Sub

    ''' <summary>Runs the start-up to the login and leaves it, so the connection strings are set.</summary>
    Public Sub Connect()
        If PrjVariant.EntityConnectionString IsNot Nothing Then Exit Sub
        Start(Sub(login) login.BTXExit.PerformClick())
        Assert.True(PrjVariant.SqlConnOK, PrjVariant.LockResultTxt)
    End Sub

    ''' <summary>Starts the program, logs in and runs inMain in the main window, then closes it.</summary>
    Public Sub LoginAs(name As String, pass As String, inMain As Action(Of MainForm))
        Dim seen = False
        Ui.When(Function() Ui.OpenForm(Of MainForm)() IsNot Nothing,
                Sub()
                    Dim main = Ui.OpenForm(Of MainForm)()
                    seen = True
                    Ui.Pump(100)
                    Try
                        inMain(main)
                    Finally
                        main.Close()
                    End Try
                End Sub)
        Program.Start(Sub(login)
                          login.CBXUserName.SelectedItem = name
                          login.TXBPassword.Text = pass
                          login.BTXLogin.PerformClick()
                      End Sub)
        Assert.True(seen, "the main window did not open for " & name)
    End Sub

    ''' <summary>
    ''' Runs body with a file in place where the receipt page loads the current receipt format's report
    ''' from; the Crystal stand-in reads nothing from it.
    ''' </summary>
    Public Sub WithReportFile(body As Action)
        Dim file = IO.Path.Combine(Application.StartupPath, "reports", PrjVariant.CurReceiptFormat & ".rpt")
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(file))
        IO.File.WriteAllText(file, "")
        Try
            body()
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    ''' <summary>A fresh context on the start-up's connection, so each read sees what was saved since.</summary>
    Public Function Db() As BasculedbEntities
        Return New BasculedbEntities(PrjVariant.EntityConnectionString)
    End Function

    ''' <summary>
    ''' Adds a receipt through the context's stored procedure, as the receipt page saves one; references not
    ''' given point at the "-" rows. Returns its ID.
    ''' </summary>
    Public Function AddReceipt(Optional plate As String = "11-111- ب -11", Optional receiptDate As String = "1403/01/01", Optional import As Boolean = True,
                               Optional finalWeight As Long = 1000, Optional finalPrice As Long = 0, Optional tariff As Long = 0, Optional status As Integer = 1,
                               Optional ware As Integer = 0, Optional seller As Integer = 0, Optional buyer As Integer = 0, Optional driver As Integer = 0,
                               Optional truck As Integer = 0, Optional origin As Integer = 0, Optional destination As Integer = 0) As Long
        Dim c = Db()
        Dim person = Function(id As Integer, type As Integer) If(id <> 0, id, c.Tbl_Person.First(Function(p) p.PersonName = "-" And p.PersonTypeCode = type).ID)
        Dim place = Function(id As Integer) If(id <> 0, id, c.Tbl_OriginDestination.First(Function(o) o.OriginDestinationName = "-").ID)
        If ware = 0 Then ware = c.Tbl_Ware.First(Function(w) w.WareName = "-").ID
        If truck = 0 Then truck = c.Tbl_TruckType.First(Function(t) t.TruckName = "-").ID
        Dim ret As New System.Data.Entity.Core.Objects.ObjectParameter("RetID", 0)
        c.Insert_Update_Tbl_ReceiptData(0, "R" & Guid.NewGuid.ToString("N").Substring(0, 10), receiptDate, plate, "", ware, person(seller, 1), person(buyer, 2), person(driver, 3),
                                        truck, place(origin), place(destination), "", "", 0, 0, 0, 0, 0, 0, 0, 0, finalWeight, receiptDate, "10:00:00", tariff, "",
                                        0, "", "", 0, "", tariff, finalWeight, finalWeight, finalPrice, finalPrice,
                                        import, "", "", status, "", c.Tbl_User.First.ID, "", False, ret)
        Return CLng(ret.Value)
    End Function
End Module
