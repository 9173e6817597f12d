''' <summary>
''' Tests the Notes Manager through its buttons and list as a user would. NotesFolder points at a
''' random folder under the temp path, so each test starts with no notes on disk. Write runs one
''' cycle of New, filling in the boxes, then Save.
''' </summary>
Public Class NotesManagerTests
    Inherits UiTest
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    ''' <summary>
    ''' Opens the Notes Manager from its tile, with its notes in the test's folder.
    ''' </summary>
    Private Function OpenNotesManager() As Productivity.NotesManager
        Program.Forms.NotesManager.NotesFolder = folder
        Program.Forms.Form1.RadTileElement6.PerformClick()
        Assert.True(WaitFor(Function() Program.Forms.NotesManager.Visible))
        Return Program.Forms.NotesManager
    End Function

    Private Shared Sub Write(notes As Productivity.NotesManager, title As String, text As String)
        notes.btnNew.PerformClick()
        notes.txtTitle.Text = title
        notes.txtNote.Text = text
        notes.btnSave.PerformClick()
    End Sub

    <Fact>
    Sub NotesAreSavedListedReopenedAfterARestartAndDeleted()
        Dim notes As Productivity.NotesManager = OpenNotesManager()
        Write(notes, "Groceries", "Milk" & vbCrLf & "Bread")
        Write(notes, "Ideas", "A new tile")
        ' Disposing and reopening the window stands for a restart, so the new list must come from
        ' the files alone.
        notes.Dispose()

        notes = OpenNotesManager()
        Assert.Equal({"Groceries", "Ideas"}, notes.lstNotes.Items.Cast(Of String)())
        notes.lstNotes.SelectedItem = "Groceries"
        Assert.Equal("Milk" & vbCrLf & "Bread", notes.txtNote.Text)

        ' The delete prompt is answered Yes, so the file is removed.
        Answer = "Yes"
        notes.btnDelete.PerformClick()
        Assert.Equal({"Ideas"}, notes.lstNotes.Items.Cast(Of String)())
        Assert.Equal({Path.Combine(folder, "Ideas.txt")}, Directory.GetFiles(folder))
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Sub ANoteWithoutATitleIsRefused()
        Answer = "OK"
        Write(OpenNotesManager(), " ", "Lost words")
        Assert.Contains(Messages, Function(m) m.Contains("title"))
        ' The refusal returns before CreateDirectory, so the folder is never made.
        Assert.False(Directory.Exists(folder))
    End Sub
End Class
