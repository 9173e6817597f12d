<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Help
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Lines = New String() {"Welcome to Productivity! Each tile of the main window opens a feature.", "", "Blocking (Admin)", "- Social Blocker: starts the Social Blocker program. It runs as Admin.", "", "Tasks", "- Prioritize: starts the Prioritize program.", "- ToDo List: starts the ToDo List program.", "- Timetable Manager: starts the Timetable Manager program.", "- Scheduler: starts the Scheduler program.", "", "Writing", "- Notes Manager: opens the Notes Manager, where you write, save and reopen your notes.", "- Journal: starts the Journal program.", "- Flash Cards: starts the Flash Cards program.", "", "Health", "- Workout: a workout of 8 minutes, with 12 exercises, each lasting 30 seconds and separated by 10 second breaks.", "- Relax: the sound of the waves for two minutes. Just listen, without touching the mouse or the keyboard.", "- Nap Alarm: starts the Nap Alarm program.", "", "Below the tiles, Change Log shows what this version holds, About shows the version, and First time using the app? opens this help.", "Once the main window is open, Productivity checks whether a new version is available."}
        '
        'Help
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 420)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "Help"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "First time using the app?"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
