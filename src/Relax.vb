Public Class Relax
    Private Sub Relax_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        My.Computer.Audio.Play(My.Resources.Comp_1_2, AudioPlayMode.BackgroundLoop)
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Timer1.Interval is two minutes: then the window closes, and closing stops the sound.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        Me.Close()
    End Sub

    Private Sub Relax_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        My.Computer.Audio.Stop()
    End Sub
End Class
