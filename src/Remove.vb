''' <summary>
''' Lists the quizzes as Form1 does and deletes the chosen one: its description file and its
''' "Quiz" folder.
''' </summary>
Public Class Remove

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FileListBox1.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Talrotia_Quizzer_Quizzes\"
    End Sub

    ''' <summary>
    ''' With no quiz chosen nothing happens. Form1's list is refreshed as Createnew's save does it.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If FileListBox1.SelectedIndex = -1 Then Exit Sub
        My.Computer.FileSystem.DeleteFile(FileListBox1.Path + FileListBox1.SelectedItem.ToString())
        My.Computer.FileSystem.DeleteDirectory(FileListBox1.Path + FileListBox1.SelectedItem.ToString() + "Quiz", FileIO.DeleteDirectoryOption.DeleteAllContents)
        Form1.FileListBox1.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        Form1.FileListBox1.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\"
        Close()
    End Sub
End Class
