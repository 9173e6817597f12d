' Stand-in for the suite's other programs (SocialBlock.exe, Prioritize.exe, ToDoList.exe and the
' rest), which are not in this repository: started under any of their names, it says which one.
Module SuiteProgram
    Sub Main()
        Dim name As String = IO.Path.GetFileName(Reflection.Assembly.GetEntryAssembly().Location)
        Console.WriteLine(name & " was started.")
        System.Windows.Forms.MessageBox.Show(name & " was started: this stand-in takes the place of the suite's program of that name.", name)
    End Sub
End Module
