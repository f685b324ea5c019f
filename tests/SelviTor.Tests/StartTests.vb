Public Class StartTests
    Inherits ProgramTest

    <Fact>
    Public Sub FirstStartInstallsTheSampleQuizAndListsIt()
        Directory.Delete(Quizzes, True)

        Dim main As Global.SelviTor.Form1 = StartMainWindow()

        Assert.True(Forms.BackgroundForm.Visible)
        Assert.Equal(61, Directory.GetFiles(Path.Combine(Quizzes, "The SimpsonsQuiz")).Length)
        Assert.Equal(New Object() {"The Simpsons"}, main.FileListBox1.Items.Cast(Of Object)().ToArray())
        Assert.Equal("The Simpsons", main.FileListBox1.SelectedItem)
        Assert.StartsWith("How much do you know about the American hit show 'The Simpsons'?", main.lbldescription.Text)
    End Sub
End Class
