''' <summary>
''' Runs the workout to its end by ticking its timers by hand.
''' </summary>
Public Class WorkoutTests
    Inherits UiTest

    <Fact>
    Sub WorkoutRunsItsTwelveStagesWithBreaksToTheCongratulation()
        Answer = "OK"
        Program.Forms.Form1.RadTileElement8.PerformClick()
        Dim workout As Productivity.Workout = Program.Forms.Workout
        Assert.True(WaitFor(Function() workout.Visible))
        Dim countdownLeftRunning As Boolean
        ' Records, as the window closes, whether the countdown timer was still on.
        AddHandler workout.FormClosing, Sub() countdownLeftRunning = workout.Timer1.Enabled
        Dim stages As New List(Of String) From {workout.Label1.Text}
        ' The cap of 30 stages ends the loop if the window never closes.
        Do Until workout.IsDisposed OrElse stages.Count > 30
            Assert.True(workout.Label1.Text = "Break" OrElse workout.PictureBox1.Image IsNot Nothing)
            ' Ticks Timer1 while it is enabled, otherwise Timer2.
            Tick(If(workout.Timer1.Enabled, workout.Timer1, workout.Timer2))
            If Not workout.IsDisposed AndAlso workout.Label1.Text <> stages.Last() Then stages.Add(workout.Label1.Text)
        Loop
        Assert.Equal({"Jumping Jacks", "Wall Sit", "Push-ups", "Abdominal Crunches", "Step-up onto Chair", "Squats", "Dips on Chair",
                      "Planks", "High knees running in place", "Lunges", "Push-up and rotation", "Side planks"}, stages.Where(Function(s) s <> "Break"))
        ' Twelve exercises and twelve breaks make 24 label changes.
        Assert.Equal(24, stages.Count)
        Assert.Contains(Messages, Function(m) m.StartsWith("Congratulations!"))
        Assert.False(countdownLeftRunning)
    End Sub
End Class
