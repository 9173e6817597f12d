' Main window of the application: each tile, button and link either shows another form's default
' instance or starts a separate program by file name, and launch errors are swallowed so a missing
' program does nothing. Many actions are wired twice, once for the Metro tiles and once for the
' Rad tile elements, and each pair must be kept in step. On load it checks that a required font is
' present and offers to open its font file. Once the window is shown, a timer's first tick
' downloads a web page, reads a version from it and offers the download page if that version is
' newer than the one on the About form.
Imports System.Windows
Imports System.Windows.Forms
Imports Productivity.ChangeLog
Imports Microsoft.Win32
Public Class Form1
    ''' <summary>
    ''' Application.Exit closes every open form, including ones opened with Show from the tiles. It
    ''' raises FormClosing on this form again, so the handler is removed first and Exit runs once.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        RemoveHandler MyBase.FormClosing, AddressOf Form1_FormClosing
        Application.Exit()
        splash.Close()
    End Sub
    Private Sub MetroTile1_Click(sender As System.Object, e As System.EventArgs) Handles MetroTile1.Click
        ' Show works on the shared default instance, so repeated clicks reuse one NotesManager
        ' while it is open; after it is closed and disposed, the next access creates a fresh form
        ' without its earlier state.
        NotesManager.Show()

    End Sub

    Private Sub MetroTile2_Click(sender As System.Object, e As System.EventArgs) Handles MetroTile2.Click
        Try
            ' The file name is passed to the shell, so it must be found relative to the working
            ' directory or on the search path; when it is not, the exception is dropped and the
            ' click does nothing. The other launch handlers follow this same pattern.
            Process.Start("control.exe")
        Catch
        End Try
    End Sub

    Private Sub MetroTile3_Click(sender As System.Object, e As System.EventArgs) Handles MetroTile3.Click
        Try
            ' RadTileElement4 starts the same program, so both handlers must name the same file.
            Process.Start("ToDoList.exe")
        Catch
        End Try
    End Sub
    Private Sub MetroTile4_Click(sender As System.Object, e As System.EventArgs) Handles MetroTile4.Click
        Try
            ' RadTileElement3 duplicates this launch.
            Process.Start("Prioritize.exe")
        Catch
        End Try
    End Sub

    Private Sub MetroTile6_Click(sender As System.Object, e As System.EventArgs) Handles MetroTile6.Click
        ' The label on this same default instance supplies the current version for the update
        ' check in Timer1_Tick.
        About.Show()
    End Sub

    Private Sub MetroTile5_Click(sender As System.Object, e As System.EventArgs) Handles MetroTile5.Click
        Try
            ' TileGroupElement3_Click starts the same file for two other tiles.
            Process.Start("FlashCards.exe")
        Catch
        End Try
    End Sub

    Private Sub MetroTile8_Click(sender As System.Object, e As System.EventArgs) Handles MetroTile8.Click
        Help.Show()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ChangeLog.Show()
    End Sub

    Private Sub MetroTile7_Click(sender As System.Object, e As System.EventArgs) Handles MetroTile7.Click
        ' Relax opens only when Yes is chosen. RadTileElement9 builds this text word for word, so
        ' edits must be made in both places.
        Dim InfoString As New Text.StringBuilder
        InfoString.AppendLine("About Relax:")
        InfoString.AppendLine("Certain sounds, such as those of waves are known to soothe the mind and calm you down. A calm mind is always good for high productivity. The Relax feature aims to calm your mind down this way.")
        InfoString.AppendLine()
        InfoString.AppendLine("Once it opens, just listen to the sound of the waves, without touching the mouse or the keyboard. The sound of the waves will go on for two minutes. After that, the feature will close and you can resume working on the computer.")
        InfoString.AppendLine()
        InfoString.AppendLine("Do you want to continue?")
        If MessageBox.Show(InfoString.ToString, "Productivity", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            Relax.Show()
        End If
    End Sub

    Private Sub MetroTile9_Click(sender As System.Object, e As System.EventArgs) Handles MetroTile9.Click
        Links.Show()
    End Sub

    Private Sub MetroTile10_Click(sender As System.Object, e As System.EventArgs) Handles MetroTile10.Click
        Try
            Process.Start("SocialBlock.exe")
        Catch
        End Try
    End Sub

    Private Sub MetroTile11_Click(sender As System.Object, e As System.EventArgs) Handles MetroTile11.Click
        Try
            Process.Start("Journal1.exe")
        Catch
        End Try
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Help.Show()
    End Sub

    Private Sub MetroTile12_Click(sender As System.Object, e As System.EventArgs) Handles MetroTile12.Click
        ' The OK-only box is modal, so Workout appears only after it is dismissed. The timings are
        ' literal text, not read from the Workout form, and the same text appears in
        ' RadTileElement8.
        MessageBox.Show("This workout lasts 8 minutes, with 12 exercises, each lasting 30 seconds and separated by 10 second breaks. Click OK to start.", "Productivity", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
        Workout.Show()
    End Sub

    Private Sub MetroTile13_Click(sender As System.Object, e As System.EventArgs) Handles MetroTile13.Click
        Try
            Process.Start("Timetable.exe")
        Catch
        End Try
    End Sub

    Public Shared Function IsFontInstalled(ByVal FontName As String) As Boolean
        ' When the named family is not installed, the Font constructor falls back to a default
        ' family, so Name differs from the request. Asking for "wingdings 2" when "Wingdings 2" is
        ' installed gives a case-insensitive match and returns True; a missing font yields the
        ' fallback name and returns False.
        Using TempFont As Drawing.Font = New Drawing.Font(FontName, 10)
            Return String.Compare(FontName, TempFont.Name, StringComparison.InvariantCultureIgnoreCase) = 0
        End Using
    End Function
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The check runs once per start, before the window is shown.
        If IsFontInstalled("Wingdings 2") = False Then
            If MessageBox.Show("A font that is required by the application is missing from your computer. Would you like to install it now?", "Productivity", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                Try
                    ' This opens the font file with the shell's handler for .ttf and does not
                    ' check the result, so the font is not checked again until the next start.
                    Process.Start("Wingdings 2.ttf")
                Catch
                End Try
            End If
        End If
    End Sub

    Private Sub MetroTile14_Click(sender As System.Object, e As System.EventArgs) Handles MetroTile14.Click
        Try
            Process.Start("NapAlarm.exe")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' MetroTile10 starts the same program.
    ''' </summary>
    Private Sub RadTileElement1_Click(sender As System.Object, e As System.EventArgs) Handles RadTileElement1.Click
        Try
            Process.Start("SocialBlock.exe")
        Catch
        End Try
    End Sub

    Private Sub RadTileElement2_Click(sender As System.Object, e As System.EventArgs)
        Try
            Process.Start("control.exe")
        Catch
        End Try
    End Sub

    Private Sub RadTileElement3_Click(sender As System.Object, e As System.EventArgs) Handles RadTileElement3.Click
        Try
            Process.Start("Prioritize.exe")
        Catch
        End Try
    End Sub

    Private Sub RadTileElement5_Click(sender As System.Object, e As System.EventArgs) Handles RadTileElement5.Click
        Try
            Process.Start("Timetable.exe")
        Catch
        End Try
    End Sub

    Private Sub RadTileElement4_Click(sender As System.Object, e As System.EventArgs) Handles RadTileElement4.Click
        Try
            Process.Start("ToDoList.exe")
        Catch
        End Try
    End Sub

    Private Sub RadTileElement6_Click(sender As System.Object, e As System.EventArgs) Handles RadTileElement6.Click
        ' MetroTile1 duplicates this action.
        NotesManager.Show()

    End Sub

    Private Sub RadTileElement7_Click(sender As System.Object, e As System.EventArgs) Handles RadTileElement7.Click

        Try
            ' MetroTile11 starts the same program.
            Process.Start("Journal1.exe")
        Catch
        End Try
    End Sub

    Private Sub RadTileElement8_Click(sender As System.Object, e As System.EventArgs) Handles RadTileElement8.Click
        ' MetroTile12 shows this same message before Workout.
        MessageBox.Show("This workout lasts 8 minutes, with 12 exercises, each lasting 30 seconds and separated by 10 second breaks. Click OK to start.", "Productivity", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
        Workout.Show()
    End Sub

    Private Sub RadTileElement9_Click(sender As System.Object, e As System.EventArgs) Handles RadTileElement9.Click
        ' MetroTile7 repeats this text and prompt.
        Dim InfoString As New Text.StringBuilder
        InfoString.AppendLine("About Relax:")
        InfoString.AppendLine("Certain sounds, such as those of waves are known to soothe the mind and calm you down. A calm mind is always good for high productivity. The Relax feature aims to calm your mind down this way.")
        InfoString.AppendLine()
        InfoString.AppendLine("Once it opens, just listen to the sound of the waves, without touching the mouse or the keyboard. The sound of the waves will go on for two minutes. After that, the feature will close and you can resume working on the computer.")
        InfoString.AppendLine()
        InfoString.AppendLine("Do you want to continue?")
        If MessageBox.Show(InfoString.ToString, "Productivity", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            Relax.Show()
        End If

    End Sub

    Private Sub RadTileElement10_Click(sender As System.Object, e As System.EventArgs) Handles RadTileElement10.Click
        Try
            ' MetroTile14 starts the same program.
            Process.Start("NapAlarm.exe")
        Catch
        End Try
    End Sub

    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Starting the timer here rather than in Load lets the window appear before the update
        ' check, which runs on the first tick.
        Timer1.Start()
    End Sub

    Private Sub RadButton4_Click(sender As System.Object, e As System.EventArgs) Handles RadButton4.Click
        About.Show()
    End Sub

    Private Sub RadButton1_Click(sender As System.Object, e As System.EventArgs) Handles RadButton1.Click
        ChangeLog.Show()
    End Sub

    Private Sub RadButton3_Click(sender As System.Object, e As System.EventArgs) Handles RadButton3.Click
        Help.Show()
    End Sub

    Private Sub TileGroupElement2_Click(sender As System.Object, e As System.EventArgs) Handles TileGroupElement2.Click
        Try
            Process.Start("Scheduler.exe")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves two events, so both tiles start the same program.
    ''' </summary>
    Private Sub TileGroupElement3_Click(sender As System.Object, e As System.EventArgs) Handles TileGroupElement3.Click, RadTileElement12.Click
        Try
            Process.Start("FlashCards.exe")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Stopping the timer first makes the check run only once. DownloadString then blocks the
        ' UI thread until the page arrives or the request fails.
        Timer1.Stop()
        Dim version As String
        Dim webCli As New System.Net.WebClient
        Try
            Dim result As String = webCli.DownloadString("http://www.softpedia.com/get/Office-tools/Diary-Organizers-Calendar/Productivity.shtml")


            ' InStr is 1-based and returns 0 when the marker is absent, so subtracting 1 gives the
            ' 0-based start of the marker. The marker is 27 characters long, so adding 27 lands
            ' just after it: a marker found at position 101 gives s = 100, and the version is read
            ' from index 127.
            Dim s As Integer = InStr(result, "itemprop=" & Chr(34) & "softwareVersion" & Chr(34) & ">") - 1
            s += 27 'Change value here if the softpedia site changes!
            ' The version runs up to the next tag, so a version such as 2.10 is read whole.
            version = result.Substring(s, result.IndexOf("<"c, s) - s)
            Dim TextString As New Text.StringBuilder
            ' Reading a control on the About default instance creates that form if needed without
            ' showing it. Its label text must parse as a version.
            TextString.AppendLine("Your version: " & About.lblVersion.Text)
            TextString.AppendLine("Latest Version: " & version)
            TextString.AppendLine()


            ' Both strings are compared as versions, part by part, so 2.10 is newer than 2.9. If
            ' either does not parse, the exception falls to the empty Catch and no prompt is shown.
            If New System.Version(version) > New System.Version(About.lblVersion.Text) Then
                ' This line is added only when the downloaded version is newer, so an up-to-date
                ' copy gets no message at all.
                TextString.AppendLine("A new version is available! Go to download page?")

                ' The prompt shows both versions. Yes hands the page address to the shell, which
                ' opens it in the default browser.
                If MessageBox.Show(TextString.ToString, "Productivity", MessageBoxButtons.YesNo, Windows.Forms.MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                    Process.Start("http://www.softpedia.com/get/Office-tools/Diary-Organizers-Calendar/Productivity.shtml")
                End If
            End If

        Catch
        Finally
            ' The client is disposed in Finally, so it is released whether the download, parse or
            ' prompt succeeded or threw.
            webCli.Dispose()
        End Try

    End Sub

    Private Sub RadTileElement11_Click(sender As System.Object, e As System.EventArgs) Handles RadTileElement11.Click
        Try
            ' TileGroupElement2 starts the same program.
            Process.Start("Scheduler.exe")
        Catch
        End Try
    End Sub
End Class
