Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Drives the program's windows the way a user does: every test body runs on one UI thread with a
''' message loop, message boxes are answered (and their texts kept), and steps wait for windows that
''' open modally.
''' </summary>
Public Module Ui
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>The answer given to a Yes/No message box.</summary>
    Public Answer As DialogResult = DialogResult.Yes
    Private Host As Control
    Private StepFailure As ExceptionDispatchInfo

    ''' <summary>Runs a test body on the UI thread and rethrows what it throws; fails after two minutes.</summary>
    Public Sub Run(body As Action)
        If Host Is Nothing Then StartThread()
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim done As New ManualResetEvent(False)
        Host.BeginInvoke(New MethodInvoker(Sub()
                                               Try
                                                   Messages.Clear()
                                                   Answer = DialogResult.Yes
                                                   StepFailure = Nothing
                                                   body()
                                                   If StepFailure IsNot Nothing Then StepFailure.Throw()
                                               Catch ex As Exception
                                                   failure = If(StepFailure, ExceptionDispatchInfo.Capture(ex))
                                               Finally
                                                   done.Set()
                                               End Try
                                           End Sub))
        If Not done.WaitOne(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("the test's windows did not finish")
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    Private Sub StartThread()
        Dim ready As New ManualResetEvent(False)
        Dim thread As New Thread(Sub()
                                     Host = New Control()
                                     Dim handle = Host.Handle
                                     Dim timer As New Windows.Forms.Timer With {.Interval = 50}
                                     AddHandler timer.Tick, AddressOf AnswerMessageBoxes
                                     timer.Start()
                                     ready.Set()
                                     Application.Run()
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        ready.WaitOne()
    End Sub

    ''' <summary>
    ''' Runs the action once the condition holds, from the message loop (also inside modal windows). Each
    ''' step has its own timer, since a timer does not tick again while its own Tick still runs.
    ''' </summary>
    Public Sub [When](condition As Func(Of Boolean), action As Action)
        Dim timer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   If Not condition() Then Exit Sub
                                   timer.Stop()
                                   Try
                                       action()
                                   Catch ex As Exception
                                       If StepFailure Is Nothing Then StepFailure = ExceptionDispatchInfo.Capture(ex)
                                   End Try
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Pumps messages until the condition holds; False when the time runs out.</summary>
    Public Function WaitFor(condition As Func(Of Boolean), Optional seconds As Double = 20) As Boolean
        Dim limit = Date.Now.AddSeconds(seconds)
        Do Until condition()
            If Date.Now > limit Then Return False
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        Return True
    End Function

    ''' <summary>Pumps messages for a while.</summary>
    Public Sub Pump(Optional milliseconds As Integer = 200)
        WaitFor(Function() False, milliseconds / 1000)
    End Sub

    Public Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T).FirstOrDefault(Function(f) f.Visible)
    End Function

    ''' <summary>Shows a page the way MainForm does, in a window of its own.</summary>
    Public Function Show(Of T As Control)(page As T) As T
        Dim window As New Form With {.Width = 1100, .Height = 750}
        page.Dock = DockStyle.Fill
        window.Controls.Add(page)
        window.Show()
        Pump(100)
        Return page
    End Function

    Private Sub AnswerMessageBoxes(sender As Object, e As EventArgs)
        Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
        For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType.Name = "MessageBoxForm" AndAlso f.Visible).ToList
            If box.DialogResult <> DialogResult.None Then Continue For
            Messages.Add(CStr(box.GetType.GetField("msgbox_text", flags).GetValue(box)))
            Dim buttons = CType(box.GetType.GetField("msgbox_buttons", flags).GetValue(box), MessageBoxButtons)
            box.DialogResult = If(buttons = MessageBoxButtons.YesNo OrElse buttons = MessageBoxButtons.YesNoCancel, Answer, DialogResult.OK)
        Next
    End Sub
End Module
