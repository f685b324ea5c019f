''' <summary>
''' Drives the create window that the main window's PictureBox2 opens. A save with a blank title
''' must write nothing. A save with two visible questions must write the description file and a
''' folder named after the title plus "Quiz" holding one file per question part, then close and
''' refresh the main list. Cancel must close with the quizzes folder still empty.
''' </summary>
Public Class CreatenewTests
    Inherits ProgramTest

    <Fact>
    Public Sub CreateQuizWritesTheVisibleQuestionsClosesAndListsTheQuiz()
        Dim main As Global.SelviTor.Form1 = StartMainWindow()
        ClickOn(main.PictureBox2)
        Dim create As Global.SelviTor.Createnew = Forms.Createnew
        create.TextBox1.Text = " "
        ' A title of a single space counts as empty, so this save must leave the quizzes folder
        ' without any entry.
        ClickOn(create.Button1)
        Assert.Empty(Directory.GetFileSystemEntries(Quizzes))
        create.TextBox1.Text = "Maths"
        create.TextBox2.Text = "Sums for beginners"
        ' SelectedIndex 2 means three questions, so p3 shows; going back to index 1 must hide p3
        ' again.
        create.ComboBox1.SelectedIndex = 2
        Assert.True(create.p3.Visible)
        create.ComboBox1.SelectedIndex = 1
        Assert.True(create.p1.Visible And create.p2.Visible)
        Assert.False(create.p3.Visible)
        create.t1.Text = "1+1?"
        create.t1a.Text = "1"
        create.t1b.Text = "2"
        create.t1c.Text = "3"
        create.t1d.Text = "4"
        ' The answer lists store a letter, not an index: c1 index 1 must become "b" and c2 index 3
        ' must become "d", as the an.txt pairs below expect.
        create.c1.SelectedIndex = 1
        create.t2.Text = "2*3?"
        create.t2a.Text = "5"
        create.t2b.Text = "8"
        create.t2c.Text = "9"
        create.t2d.Text = "6"
        create.c2.SelectedIndex = 3
        ' t3 belongs to the hidden third panel, so its text must reach no file.
        create.t3.Text = "hidden"

        ClickOn(create.Button1)

        Dim folder As String = Path.Combine(Quizzes, "MathsQuiz")
        Assert.Equal("Sums for beginners", File.ReadAllText(Path.Combine(Quizzes, "Maths")))
        Assert.Equal("2", File.ReadAllText(Path.Combine(folder, "numberofquestions.txt")))
        Dim expected As String() = {"1.txt", "1+1?", "1a.txt", "1", "1b.txt", "2", "1c.txt", "3", "1d.txt", "4", "1an.txt", "b",
                                    "2.txt", "2*3?", "2a.txt", "5", "2b.txt", "8", "2c.txt", "9", "2d.txt", "6", "2an.txt", "d"}
        For i As Integer = 0 To expected.Length - 1 Step 2
            Assert.Equal(expected(i + 1), File.ReadAllText(Path.Combine(folder, expected(i))))
        Next
        ' Thirteen files are six per question for two questions plus numberofquestions.txt, so
        ' nothing from the hidden panel was written.
        Assert.Equal(13, Directory.GetFiles(folder).Length)
        Assert.True(create.IsDisposed)
        Assert.Equal(New Object() {"Maths"}, main.FileListBox1.Items.Cast(Of Object)().ToArray())
    End Sub

    <Fact>
    Public Sub CancelClosesWithoutWriting()
        Dim main As Global.SelviTor.Form1 = StartMainWindow()
        ClickOn(main.PictureBox2)
        Dim create As Global.SelviTor.Createnew = Forms.Createnew
        create.TextBox1.Text = "Maths"
        create.ComboBox1.SelectedIndex = 0

        ClickOn(create.Button2)

        Assert.True(create.IsDisposed)
        Assert.Empty(Directory.GetFileSystemEntries(Quizzes))
    End Sub
End Class
