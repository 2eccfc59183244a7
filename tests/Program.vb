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
End Module
