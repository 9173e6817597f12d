<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests that open the program's windows, as a user would: while a test runs, every
''' message box that opens is answered with the button named Answer, and its message is kept in
''' Messages; afterwards every window is disposed.
''' </summary>
Public MustInherit Class UiTest
    Implements IDisposable
    Protected Answer As String = "No"
    Protected ReadOnly Messages As New List(Of String)
    Private ReadOnly boxTimer As New Timer With {.Interval = 50}

    Protected Sub New()
        AddHandler boxTimer.Tick, AddressOf AnswerMessageBoxes
        boxTimer.Start()
    End Sub

    Private Sub AnswerMessageBoxes(sender As Object, e As EventArgs)
        For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            Messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
            box.Controls.OfType(Of Button)().First(Function(b) b.Text = Answer).PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' Lets the windows run until the condition holds or the time is up; says whether it holds.
    ''' </summary>
    Protected Shared Function WaitFor(condition As Func(Of Boolean), Optional milliseconds As Integer = 10000) As Boolean
        Dim until As Date = Date.Now.AddMilliseconds(milliseconds)
        Do Until condition() OrElse Date.Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return condition()
    End Function

    ''' <summary>
    ''' One tick of the timer, as if its interval had passed.
    ''' </summary>
    Protected Shared Sub Tick(timer As Timer)
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(timer, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Shows the main window and answers the font prompt of its Load.
    ''' </summary>
    Protected Function ShowMainWindow() As Productivity.Form1
        Program.Forms.Form1.Show()
        Assert.True(WaitFor(Function() Messages.Any(Function(m) m.Contains("font"))))
        Return Program.Forms.Form1
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        boxTimer.Dispose()
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
    End Sub
End Class
