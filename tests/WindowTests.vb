''' <summary>
''' Checks the About and Relax windows opened from the main window.
''' </summary>
Public Class WindowTests
    Inherits UiTest

    <Fact>
    Sub AboutShowsTheVersionThatTheUpdateCheckReads()
        ShowMainWindow().RadButton4.PerformClick()
        Dim shown As Form = Application.OpenForms.OfType(Of Productivity.About)().Single()
        Assert.Same(Program.Forms.About, shown)
        Assert.True(shown.Visible)
        ' The label's text, read as a number, must be 1.0.
        Assert.Equal(1.0, CDbl(Program.Forms.About.lblVersion.Text))
    End Sub

    <Fact>
    Sub RelaxOpensOnlyOnYesAndClosesWhenItsTimeIsUp()
        Program.Forms.Form1.RadTileElement9.PerformClick()
        ' The first prompt gets the default No answer, so no Relax window opens.
        Assert.Empty(Application.OpenForms.OfType(Of Productivity.Relax)())
        Answer = "Yes"
        Program.Forms.Form1.RadTileElement9.PerformClick()
        Dim relax As Productivity.Relax = Program.Forms.Relax
        Assert.True(WaitFor(Function() relax.Visible))
        Assert.NotNull(relax.PictureBox1.Image)
        Assert.Equal(120000, relax.Timer1.Interval)
        ' One tick, standing for the 120000 ms (two minutes) passing, closes and disposes the
        ' window.
        Tick(relax.Timer1)
        Assert.True(relax.IsDisposed)
    End Sub
End Class
