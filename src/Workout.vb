''' <summary>
''' Runs a timed workout of twelve exercises: each lasts 30 seconds and is followed by a 10-second
''' break. Two timers take turns. Timer1 counts down the exercise and hands off to Timer2 at zero.
''' Timer2 counts down the break, advances the stage and restarts Timer1. The Shown handler sets
''' stage 1 directly, and SetNextStage sets every later stage, ending the workout once the stage
''' passes 12.
''' </summary>
Public Class Workout
    Private timeLeft As Integer = 30
    Private breakTimer As Integer = 10
    ''' <summary>
    ''' Only ever increases, once per finished break, so after the twelfth break it reaches 13.
    ''' </summary>
    Private stage As Integer = 1
    Private Sub Workout_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        PictureBox1.Image = My.Resources.Stage1
        Label1.Text = "Jumping Jacks"
        Label3.Text = "30"
        Timer1.Start()
        Label2.Text = String.Empty
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        timeLeft -= 1
        Label3.Text = timeLeft.ToString()
        If timeLeft = 0 Then
            ' Overwrites the "0" just shown so the break display starts at 10; Timer2 ticks then
            ' show 9 down to 0.
            Label3.Text = "10"
            Timer1.Stop()
            ' Reset on every break, since the previous break left it at 0.
            breakTimer = 10
            Timer2.Start()
            PictureBox1.Image = Nothing
            Label2.Visible = True
            Label1.Text = "Break"
            Label2.Text = "Take a 10 second break now."
        End If
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        breakTimer -= 1
        Label3.Text = breakTimer.ToString()
        If breakTimer = 0 Then
            Label3.Text = "30"
            ' Set before Timer1 restarts so the next exercise counts 29, 28, and so on.
            timeLeft = 30
            stage += 1
            Timer2.Stop()
            ' Timer1 is restarted before SetNextStage runs, so the final stage must stop it again
            ' in the Else branch.
            Timer1.Start()
            SetNextStage()
            Label2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Any stage outside 2 to 12 stops the countdown, shows the congratulation and closes the form.
    ''' </summary>
    Private Sub SetNextStage()
        If stage = 2 Then
            PictureBox1.Image = My.Resources.Stage2
            Label1.Text = "Wall Sit"
        ElseIf stage = 3 Then
            PictureBox1.Image = My.Resources.Stage3
            Label1.Text = "Push-ups"
        ElseIf stage = 4 Then
            PictureBox1.Image = My.Resources.Stage4
            Label1.Text = "Abdominal Crunches"
        ElseIf stage = 5 Then
            PictureBox1.Image = My.Resources.Stage5
            Label1.Text = "Step-up onto Chair"
        ElseIf stage = 6 Then
            PictureBox1.Image = My.Resources.Stage6
            Label1.Text = "Squats"
        ElseIf stage = 7 Then
            PictureBox1.Image = My.Resources.Stage7
            Label1.Text = "Dips on Chair"
        ElseIf stage = 8 Then
            PictureBox1.Image = My.Resources.Stage8
            Label1.Text = "Planks"
        ElseIf stage = 9 Then
            PictureBox1.Image = My.Resources.Stage9
            Label1.Text = "High knees running in place"
        ElseIf stage = 10 Then
            PictureBox1.Image = My.Resources.Stage10
            Label1.Text = "Lunges"
        ElseIf stage = 11 Then
            PictureBox1.Image = My.Resources.Stage11
            Label1.Text = "Push-up and rotation"
        ElseIf stage = 12 Then
            PictureBox1.Image = My.Resources.Stage12
            Label1.Text = "Side planks"
        Else
            ' Needed because Timer2_Tick restarted Timer1 just before calling here; Timer2 is
            ' already stopped.
            Timer1.Stop()
            MessageBox.Show("Congratulations! You have successfully completed the workout!", "Productivity")
            Me.Close()
        End If
    End Sub

End Class
