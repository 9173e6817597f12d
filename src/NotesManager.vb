''' <summary>
''' Keeps plain-text notes as one .txt file per title inside NotesFolder, and lets the user list,
''' open, write and delete them. ListNotes rebuilds the list box from the folder's file names, and
''' it runs on load and again after each save and delete, so the list follows what is on disk.
''' NotePath turns a title into its file path, which ties a list entry, the title box and a file
''' together.
''' </summary>
Public Class NotesManager
    ''' <summary>
    ''' Each note is a text file named by its title in this folder, under the user's documents folder.
    ''' </summary>
    Friend NotesFolder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Notes")

    Private Sub NotesManager_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ListNotes()
    End Sub

    Private Function NotePath(title As String) As String
        Return Path.Combine(NotesFolder, title & ".txt")
    End Function

    Private Sub ListNotes()
        lstNotes.Items.Clear()
        ' A folder that does not exist yet leaves the list empty, and the first save creates it.
        If Directory.Exists(NotesFolder) Then
            For Each file As String In Directory.GetFiles(NotesFolder, "*.txt")
                lstNotes.Items.Add(Path.GetFileNameWithoutExtension(file))
            Next
        End If
    End Sub

    Private Sub btnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click
        lstNotes.ClearSelected()
        txtTitle.Clear()
        txtNote.Clear()
        txtTitle.Focus()
    End Sub

    ''' <summary>
    ''' Writes the note to the file of its title, a new one or one already listed.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim title As String = txtTitle.Text.Trim()
        ' Trim turns a title of only spaces into an empty one, so it is refused and nothing is
        ' written.
        If title = String.Empty Then
            MessageBox.Show("Please give the note a title before saving it.", "Productivity", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If
        Directory.CreateDirectory(NotesFolder)
        File.WriteAllText(NotePath(title), txtNote.Text)
        ListNotes()
        ' Selecting the saved title raises SelectedIndexChanged, which reads the file back into
        ' the boxes.
        lstNotes.SelectedItem = title
    End Sub

    Private Sub lstNotes_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstNotes.SelectedIndexChanged
        If lstNotes.SelectedItem Is Nothing Then Return
        txtTitle.Text = lstNotes.SelectedItem.ToString()
        txtNote.Text = File.ReadAllText(NotePath(txtTitle.Text))
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        If lstNotes.SelectedItem Is Nothing Then Return
        Dim title As String = lstNotes.SelectedItem.ToString()
        If MessageBox.Show("Delete the note """ & title & """?", "Productivity", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            File.Delete(NotePath(title))
            ListNotes()
            txtTitle.Clear()
            txtNote.Clear()
        End If
    End Sub
End Class
