''' <summary>
''' Checks the main window across its uses. A first start with no quizzes folder installs a sample
''' quiz, shows the backdrop and selects the sample. A start with an empty folder adds nothing.
''' Choosing a list entry shows its description. Taking a quiz counts only answers that match the
''' stored letter, and restarting resets the count. The minimize icon minimizes the window, and the
''' close icon disposes both the window and the backdrop.
''' </summary>
Public Class Form1Tests
    Inherits ProgramTest

    <Fact>
    Public Sub FirstStartInstallsTheSampleQuizAndListsIt()
        ' Removing the folder that the base constructor created is what makes this a first start.
        Directory.Delete(Quizzes, True)
        Environment.CurrentDirectory = Path.GetTempPath()

        Dim main As Global.SelviTor.Form1 = StartMainWindow()

        Assert.True(Forms.BackgroundForm.Visible)
        Assert.Equal(61, Directory.GetFiles(Path.Combine(Quizzes, "The SimpsonsQuiz")).Length)
        Assert.Equal(New Object() {"The Simpsons"}, main.FileListBox1.Items.Cast(Of Object)().ToArray())
        Assert.Equal("The Simpsons", main.FileListBox1.SelectedItem)
        Assert.StartsWith("How much do you know about the American hit show 'The Simpsons'?", main.lbldescription.Text)
    End Sub

    <Fact>
    Public Sub LaterStartsLeaveTheSampleOutAndSelectNothingInAnEmptyList()
        Dim main As Global.SelviTor.Form1 = StartMainWindow()

        ' The constructor already left an empty folder, so the sample must not be added and the
        ' description label stays blank with nothing to select.
        Assert.Empty(Directory.GetFileSystemEntries(Quizzes))
        Assert.Equal(0, main.FileListBox1.Items.Count)
        Assert.Equal("", main.lbldescription.Text)
    End Sub

    <Fact>
    Public Sub ChoosingAQuizShowsItsDescription()
        WriteQuiz("Art", "Painters", New String() {"Who painted it?", "A", "B", "C", "D", "a"})
        WriteQuiz("Maths", "Sums", New String() {"1+1?", "1", "2", "3", "4", "b"})
        Dim main As Global.SelviTor.Form1 = StartMainWindow()
        ' Before any choice, the first name in sorted order, Art, is selected and its description
        ' is shown.
        Assert.Equal("Painters", main.lbldescription.Text)

        main.FileListBox1.SelectedIndex = 1

        Assert.Equal("Sums", main.lbldescription.Text)
    End Sub

    <Fact>
    Public Sub TakingAQuizScoresRightWrongAndUnchosenAnswersAndStartsAfresh()
        WriteQuiz("Capitals", "Three cities",
                  New String() {"Capital of France?", "Paris", "Rome", "Madrid", "Oslo", "a"},
                  New String() {"Capital of Italy?", "Paris", "Rome", "Madrid", "Oslo", "b"},
                  New String() {"Capital of Norway?", "Paris", "Rome", "Madrid", "Oslo", "d"})
        ' With this picture file in the quiz folder, picquiz is expected to hold an image once the
        ' quiz starts.
        Using picture As New System.Drawing.Bitmap(4, 4)
            picture.Save(Path.Combine(Quizzes, "CapitalsQuiz", "pic.png"), System.Drawing.Imaging.ImageFormat.Png)
        End Using
        Dim main As Global.SelviTor.Form1 = StartMainWindow()

        ClickOn(main.Button1)
        Assert.True(main.TabPage2.Visible)
        Assert.Equal("Capitals", main.Label6.Text)
        Assert.Equal("Question 1/3", main.Label7.Text)
        Assert.Equal("Capital of France?", main.lblquestion.Text)
        Assert.Equal(New Object() {"Paris", "Rome", "Madrid", "Oslo"}, main.lstabcd.Items.Cast(Of Object)().ToArray())
        Assert.NotNull(main.picquiz.Image)
        ' Index 0 is "a", which is right for question 1. Index 0 on question 2 is wrong against
        ' "b", and question 3 is passed with no choice, so the score is 1/3.
        main.lstabcd.SelectedIndex = 0
        ClickOn(main.Button3)
        Assert.Equal("Question 2/3", main.Label7.Text)
        Assert.Equal("Capital of Italy?", main.lblquestion.Text)
        main.lstabcd.SelectedIndex = 0
        ClickOn(main.Button3)
        ClickOn(main.Button3)
        Assert.True(main.TabPage3.Visible)
        Assert.Equal("1/3", main.lblresult.Text)

        ' Button2 returns to the first tab. Answering indexes 0, 1 and 3 ("a", "b", "d") must then
        ' score 3/3, so the earlier point is not carried over.
        ClickOn(main.Button2)
        Assert.True(main.TabPage1.Visible)
        ClickOn(main.Button1)
        Assert.Equal("Question 1/3", main.Label7.Text)
        For Each right As Integer In New Integer() {0, 1, 3}
            main.lstabcd.SelectedIndex = right
            ClickOn(main.Button3)
        Next
        Assert.Equal("3/3", main.lblresult.Text)
    End Sub

    <Fact>
    Public Sub MinimizeIconMinimizesAndCloseIconClosesBothWindows()
        Dim main As Global.SelviTor.Form1 = StartMainWindow()
        Dim backdrop As Global.SelviTor.BackgroundForm = Forms.BackgroundForm

        ClickOn(main.PictureBox1)
        ' Minimizing goes through the window manager, so the state is polled for up to five
        ' seconds instead of checked once.
        Assert.True(Eventually(Function() main.WindowState = FormWindowState.Minimized))

        ' Closing the main window must dispose the backdrop as well.
        ClickOn(main.PictureBox7)
        Assert.True(main.IsDisposed)
        Assert.True(backdrop.IsDisposed)
    End Sub
End Class
