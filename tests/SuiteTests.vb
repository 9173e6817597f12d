Public Class SuiteTests
    Inherits UiTest

    ''' <summary>
    ''' The command lines of the processes running now, by id.
    ''' </summary>
    Private Shared Function CommandLines() As Dictionary(Of Integer, String)
        Dim lines As New Dictionary(Of Integer, String)
        For Each process As Process In Process.GetProcesses()
            Try
                ' Linux keeps each process's command line in /proc, and a process that ends before
                ' its file is read throws IOException and is left out.
                lines(process.Id) = File.ReadAllText("/proc/" & process.Id & "/cmdline")
            Catch ex As IOException
            End Try
        Next
        Return lines
    End Function

    <Fact>
    Sub FlashCardsTileStartsFlashCards()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Dim before As Dictionary(Of Integer, String) = CommandLines()
        Program.Forms.Form1.RadTileElement12.PerformClick()
        Dim started As KeyValuePair(Of Integer, String) = Nothing
        Assert.True(WaitFor(Function()
                                ' Only a process missing from the earlier snapshot counts, and
                                ' until one appears, started keeps a Value of Nothing.
                                started = CommandLines().FirstOrDefault(Function(p) Not before.ContainsKey(p.Key) AndAlso p.Value.Contains("FlashCards.exe"))
                                Return started.Value IsNot Nothing
                            End Function))
        Process.GetProcessById(started.Key).Kill()
    End Sub

    <Fact>
    Sub TilesOfProgramsMissingFromTheWorkingFolderDoNothing()
        ' The temp folder becomes the working folder, without the suite's programs in it, and the
        ' test passes as long as neither click throws.
        Environment.CurrentDirectory = Path.GetTempPath()
        Program.Forms.Form1.RadTileElement10.PerformClick()
        Program.Forms.Form1.TileGroupElement2.PerformClick()
    End Sub

    ''' <summary>
    ''' Shows the main window with the download page giving that version, and lets its update check run.
    ''' </summary>
    Private Sub CheckForUpdateAgainst(version As String)
        Messages.Clear()
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Task.Run(Sub() DownloadPage.Serve(listener, version))
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", CType(listener.LocalEndpoint, IPEndPoint).Port)
        Dim main As Productivity.Form1 = ShowMainWindow()
        ' The font prompt is the first message and the update prompt would be the second, so
        ' having no second message after six seconds does not fail the test.
        WaitFor(Function() Messages.Count > 1, 6000)
        main.Dispose()
        listener.Stop()
    End Sub

    <Fact>
    Sub UpdateCheckPromptsForANewerVersionOnly()
        CheckForUpdateAgainst("0.9")
        Assert.Single(Messages)
        CheckForUpdateAgainst("2.5")
        Assert.Contains("Latest Version: 2.5", Messages.Last())
        Assert.Contains("A new version is available!", Messages.Last())
    End Sub
End Class
