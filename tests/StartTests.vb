''' <summary>
''' Checks startup, the font check and the shutdown of the main window.
''' </summary>
Public Class StartTests
    Inherits UiTest

    <Fact>
    Sub StartShowsTheSplashThenForm1WithItsFourTileGroups()
        Dim app As New Productivity.My.MyApplication()
        ' The protected creators of WindowsFormsApplicationBase are called by reflection, splash
        ' screen before main form, without running the application.
        For Each creator In {"OnCreateSplashScreen", "OnCreateMainForm"}
            GetType(WindowsFormsApplicationBase).GetMethod(creator, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Next
        Assert.IsType(Of Productivity.splash)(app.SplashScreen)
        Dim main As Object = GetType(WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)
        ' The main form the application made must be the same Form1 instance that Program.Forms
        ' hands out.
        Assert.Same(ShowMainWindow(), main)
        Assert.Equal({"Blocking (Admin)", "Tasks", "Writing", "Health"}, Program.Forms.Form1.RadPanorama1.Groups.Select(Function(g) g.Text))
    End Sub

    <Fact>
    Sub FontCheckTellsAnInstalledFamilyFromAMissingOne()
        Assert.True(Productivity.Form1.IsFontInstalled(Drawing.FontFamily.Families(0).Name))
        ' Assumes that no font family named Wingdings 2 is installed on the test machine.
        Assert.False(Productivity.Form1.IsFontInstalled("Wingdings 2"))
    End Sub

    <Fact>
    Sub ClosingTheMainWindowClosesTheOtherWindows()
        Dim main As Productivity.Form1 = ShowMainWindow()
        main.RadButton4.PerformClick()
        Dim about As Productivity.About = Program.Forms.About
        Assert.True(about.Visible)
        main.Close()
        ' Closing Form1 must also dispose the About window it opened.
        Assert.True(about.IsDisposed)
        Assert.True(main.IsDisposed)
        ' Application.Exit posted the quit message that ends the program's message loop: a loop takes it.
        Application.Run()
    End Sub
End Class
