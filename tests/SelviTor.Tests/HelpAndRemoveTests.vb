''' <summary>
''' Checks that the help icon opens Help with text naming the three actions. Also checks that Remove
''' ignores a click with nothing chosen, and otherwise deletes the chosen quiz's description file
''' and folder, refreshes the main list and closes.
''' </summary>
Public Class HelpAndRemoveTests
    Inherits ProgramTest

    <Fact>
    Public Sub HelpIconOpensHelpOnTakingCreatingAndRemoving()
        Dim main As Global.SelviTor.Form1 = StartMainWindow()

        ClickOn(main.PictureBox8)

        Assert.True(Forms.Help.Visible)
        Assert.Contains("Start Quiz", Forms.Help.Label1.Text)
        Assert.Contains("Create Quiz", Forms.Help.Label1.Text)
        Assert.Contains("Remove Quiz", Forms.Help.Label1.Text)
    End Sub

    <Fact>
    Public Sub RemoveDeletesTheChosenQuizAndRefreshesTheMainList()
        WriteQuiz("Art", "Painters", New String() {"Who painted it?", "A", "B", "C", "D", "a"})
        WriteQuiz("Maths", "Sums", New String() {"1+1?", "1", "2", "3", "4", "b"})
        Dim main As Global.SelviTor.Form1 = StartMainWindow()
        ClickOn(main.PictureBox10)
        Dim remove As Global.SelviTor.Remove = Forms.Remove

        ' No entry is selected yet, so this click must leave the window open and all four entries
        ' in place: two description files and two folders.
        ClickOn(remove.Button1)
        Assert.True(remove.Visible)
        Assert.Equal(4, Directory.GetFileSystemEntries(Quizzes).Length)

        ' Deleting Maths must leave the Art quiz and its folder untouched.
        remove.FileListBox1.SelectedItem = "Maths"
        ClickOn(remove.Button1)

        Assert.False(File.Exists(Path.Combine(Quizzes, "Maths")))
        Assert.False(Directory.Exists(Path.Combine(Quizzes, "MathsQuiz")))
        Assert.True(Directory.Exists(Path.Combine(Quizzes, "ArtQuiz")))
        Assert.Equal(New Object() {"Art"}, main.FileListBox1.Items.Cast(Of Object)().ToArray())
        Assert.False(remove.Visible)
    End Sub
End Class
