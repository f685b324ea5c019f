''' <summary>
''' Runs a borderless quiz window: on load it seeds a sample quiz under My Documents on first run,
''' lists the description files there and shows the selected one's text. Each quiz is a description
''' file plus a folder of the same title with "Quiz" appended. That folder holds n.txt, na to nd,
''' nan, numberofquestions.txt and an optional pic.png. Button1 loads question 1 and Button3 scores
''' each answer and loads the next. All quiz state is kept as label text: lbllocation and lbltitle
''' build every path, and lblanswer, lblquestionnumber and lblwronganswers hold the answer and
''' counters. Other handlers drag the window, swap skins and open forms.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Offset that Panel1_MouseMove adds to the screen cursor position to get the new window
    ''' location while dragging.
    ''' </summary>
    Dim mouse_cursor As Point

    ''' <summary>
    ''' MouseDown is wired here with AddHandler because Panel1_MouseDown has no Handles clause of
    ''' its own.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' These must list the same controls as the Handles clause of Panel1_MouseMove, so a drag
        ' that starts on the caption text behaves like one that starts on the bar.
        AddHandler Panel1.MouseDown, AddressOf Panel1_MouseDown
        AddHandler Label1.MouseDown, AddressOf Panel1_MouseDown
    End Sub

    Private Sub Panel1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseMove, Label1.MouseMove
        ' Only a drag with the left button held moves the window, so a plain hover over the bar
        ' does nothing.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim p As Point = MousePosition
            ' MousePosition is in screen coordinates, so adding the stored offset gives the new
            ' top-left corner. For example, a window at (100, 50) pressed at (130, 60) stores
            ' (-30, -10). Moving the pointer to (200, 100) then places the window at (170, 90).
            p.Offset(mouse_cursor.X, mouse_cursor.Y)
            Location = p
        End If
    End Sub

    ''' <summary>
    ''' Keeps the offset from the pointer to the window's corner, so the window stays under the
    ''' pointer while it is dragged.
    ''' </summary>
    Private Sub Panel1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        mouse_cursor = New Point(Left - MousePosition.X, Top - MousePosition.Y)
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The backdrop form is shown during Load, before this form appears, so it is already up
        ' when this window is displayed.
        BackgroundForm.Show()
        ' The caption-bar picture shows this form's own icon, converted to a bitmap.
        PictureBox3.Image = Icon.ToBitmap
        ' Only the root quiz folder is checked. If it already exists, nothing below runs, so a
        ' sample quiz that was deleted on its own is not restored.
        If My.Computer.FileSystem.DirectoryExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Talrotia_Quizzer_Quizzes\") = False Then
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\")
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz")
            ' The source is the sample beside the program, whatever the current working directory.
            Dim sampleFolder As String = AppDomain.CurrentDomain.BaseDirectory & "\The SimpsonsQuiz"
            ' Each CopyFile call needs its source file beside the program. If one is missing or
            ' the target already exists, the call throws and the rest of Load is skipped. The
            ' names follow the per-question pattern: n, na to nd and nan for questions 1 to 10.
            My.Computer.FileSystem.CopyFile(sampleFolder & "\1.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\1.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\10.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\10.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\10a.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\10a.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\10an.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\10an.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\10b.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\10b.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\10c.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\10c.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\10d.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\10d.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\1a.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\1a.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\1an.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\1an.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\1b.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\1b.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\1c.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\1c.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\1d.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\1d.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\2.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\2.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\2a.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\2a.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\2an.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\2an.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\2b.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\2b.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\2c.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\2c.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\2d.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\2d.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\3.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\3.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\3a.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\3a.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\3an.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\3an.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\3b.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\3b.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\3c.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\3c.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\3d.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\3d.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\4.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\4.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\4a.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\4a.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\4an.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\4an.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\4b.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\4b.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\4c.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\4c.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\4d.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\4d.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\5.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\5.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\5a.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\5a.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\5an.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\5an.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\5b.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\5b.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\5c.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\5c.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\5d.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\5d.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\6.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\6.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\6a.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\6a.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\6an.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\6an.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\6b.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\6b.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\6c.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\6c.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\6d.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\6d.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\7.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\7.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\7a.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\7a.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\7an.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\7an.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\7b.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\7b.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\7c.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\7c.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\7d.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\7d.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\8.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\8.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\8a.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\8a.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\8an.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\8an.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\8b.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\8b.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\8c.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\8c.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\8d.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\8d.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\9.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\9.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\9a.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\9a.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\9an.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\9an.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\9b.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\9b.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\9c.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\9c.txt")
            My.Computer.FileSystem.CopyFile(sampleFolder & "\9d.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\9d.txt")
            ' This count file is what Button1 reads into lblnumberofquestions, and Button3
            ' compares it against the question counter.
            My.Computer.FileSystem.CopyFile(sampleFolder & "\numberofquestions.txt", My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\" + "The SimpsonsQuiz\numberofquestions.txt")
            ' The description file has the folder's name without the "Quiz" suffix. This is the
            ' entry the file list shows, and the quiz readers append "Quiz" to it to find the
            ' question folder.
            Dim IO_Write As New System.IO.StreamWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\The Simpsons")
            IO_Write.Write("How much do you know about the American hit show 'The Simpsons'? This quiz contains 10 questions")
            IO_Write.Flush()
            IO_Write.Close()
            ' FileOpen in Output mode truncates the file, so the description that remains is the
            ' text written by Print.
            FileOpen(1, My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Talrotia_Quizzer_Quizzes\The Simpsons", OpenMode.Output)
            Print(1, "How much do you know about the American hit show 'The Simpsons'? This quiz contains 10 questions")
            FileClose(1)
        End If
        ' The file list shows files only, so the "…Quiz" folders do not appear and each entry is a
        ' quiz description file.
        FileListBox1.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Talrotia_Quizzer_Quizzes\"
        ' lbllocation keeps this path as the base for every later file path, in both the selection
        ' handler and the quiz handlers.
        lbllocation.Text = FileListBox1.Path
        ' With an empty folder no item is selected, and title and description stay unset until the
        ' user picks a file.
        If FileListBox1.Items.Count = 0 Then Exit Sub
        ' Setting the index raises SelectedIndexChanged, which fills lbltitle and lbldescription
        ' for the first quiz.
        FileListBox1.SelectedIndex = 0
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        ' The backdrop form is closed first. This form's opacity is then stepped down from 0.8 to
        ' 0.1 in sequence before it closes.
        BackgroundForm.Close()
        Opacity = 0.8
        Opacity = 0.6
        Opacity = 0.5
        Opacity = 0.4
        Opacity = 0.3
        Opacity = 0.2
        Opacity = 0.1
        Close()

    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        ' Performs the same action as PictureBox1_Click.
        WindowState = FormWindowState.Minimized
    End Sub

    Private Sub PictureBox7_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox7.MouseDown
        ' Close button skin: image 3 while pressed, 2 on every pointer move over it, and 1 when
        ' the pointer leaves. Because MouseMove fires while hovering, the pressed image is
        ' replaced on the next move.
        PictureBox7.Image = My.Resources.vistaclose3
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.MouseLeave
        PictureBox7.Image = My.Resources.vistaclose1
    End Sub

    Private Sub PictureBox7_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox7.MouseMove
        PictureBox7.Image = My.Resources.vistaclose2
    End Sub

    ''' <summary>
    ''' Minimize button skin, as for the close button above.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        PictureBox1.Image = My.Resources.vistamin3
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        PictureBox1.Image = My.Resources.vistamin1
    End Sub

    Private Sub PictureBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        PictureBox1.Image = My.Resources.vistamin2
    End Sub

    Private Sub MainForm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click, TabControl1.Click, TabPage1.Click, TabPage2.Click, TabPage3.Click, Panel1.Click, Panel2.Click, lbldescription.Click, Label1.Click
        ' Toggling TopMost on and off raises a window to the front without leaving it pinned. The
        ' backdrop goes first so that this form ends up above it.
        BackgroundForm.TopMost = True
        BackgroundForm.TopMost = False
        TopMost = True
        TopMost = False
    End Sub

    Private Sub FileListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileListBox1.SelectedIndexChanged
        Dim IO_Read As System.IO.StreamReader
        Dim FileName As String
        ' The selected entry's name becomes the quiz title that Button1 and Button3 later use to
        ' build the "…Quiz" folder path.
        lbltitle.Text = FileListBox1.SelectedItem.ToString()

        ' Trim removes spaces only from the ends of the whole path, not around the backslash.
        FileName = Trim(lbllocation.Text + "\" + lbltitle.Text)
        IO_Read = System.IO.File.OpenText(FileName)
        ' The whole description file is shown as is, including any line breaks.
        lbldescription.Text = IO_Read.ReadToEnd
        IO_Read.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The picture is optional. Its path is built like the other quiz files from lbllocation,
        ' lbltitle and the "Quiz" suffix.
        If My.Computer.FileSystem.FileExists(lbllocation.Text + "\" + lbltitle.Text + "Quiz\pic.png") Then
            ' The stream keeps pic.png open while picquiz holds the image. Opened as a file rather
            ' than by Image.FromFile, the path is read the same way as the other quiz files.
            picquiz.Image = Image.FromStream(System.IO.File.OpenRead(lbllocation.Text + "\" + lbltitle.Text + "Quiz\pic.png"))
        Else
            ' Clearing the image stops a previous quiz's picture from showing on a quiz that has
            ' none.
            picquiz.Image = Nothing
        End If

        ' Only the question page is made visible; the list and result pages are hidden.
        TabPage1.Hide()
        TabPage2.Show()
        TabPage3.Hide()
        Dim IO_Read As System.IO.StreamReader
        Dim FileName As String
        Dim IO1_Read As System.IO.StreamReader
        Dim FileName1 As String
        Dim IO2_Read As System.IO.StreamReader
        Dim FileName2 As String
        Dim IO3_Read As System.IO.StreamReader
        Dim FileName3 As String
        Dim IO4_Read As System.IO.StreamReader
        Dim FileName4 As String
        Dim IO5_Read As System.IO.StreamReader
        Dim FileName5 As String
        Dim IO6_Read As System.IO.StreamReader
        Dim FileName6 As String
        ' The counters live as label text and start again at "0" wrong and question "1" on each
        ' start. Button3 does its arithmetic on these strings through Visual Basic's implicit
        ' conversion.
        lblwronganswers.Text = "0"

        lblquestionnumber.Text = "1"
        ' Question 1 is read from the fixed names 1.txt, 1a.txt to 1d.txt and 1an.txt. Button3
        ' builds the same names from the counter for later questions.
        FileName = Trim(lbllocation.Text + "\" + lbltitle.Text + "Quiz\1.txt")
        IO_Read = System.IO.File.OpenText(FileName)
        lblquestion.Text = IO_Read.ReadToEnd
        IO_Read.Close()

        FileName1 = Trim(lbllocation.Text + "\" + lbltitle.Text + "Quiz\1a.txt")
        IO1_Read = System.IO.File.OpenText(FileName1)
        lbla.Text = IO1_Read.ReadToEnd
        IO1_Read.Close()

        FileName2 = Trim(lbllocation.Text + "\" + lbltitle.Text + "Quiz\1b.txt")
        IO2_Read = System.IO.File.OpenText(FileName2)
        lblb.Text = IO2_Read.ReadToEnd
        IO2_Read.Close()

        FileName3 = Trim(lbllocation.Text + "\" + lbltitle.Text + "Quiz\1c.txt")
        IO3_Read = System.IO.File.OpenText(FileName3)
        lblc.Text = IO3_Read.ReadToEnd
        IO3_Read.Close()


        FileName4 = Trim(lbllocation.Text + "\" + lbltitle.Text + "Quiz\1d.txt")
        IO4_Read = System.IO.File.OpenText(FileName4)
        lbld.Text = IO4_Read.ReadToEnd
        IO4_Read.Close()

        FileName5 = Trim(lbllocation.Text + "\" + lbltitle.Text + "Quiz\1an.txt")
        IO5_Read = System.IO.File.OpenText(FileName5)
        lblanswer.Text = IO5_Read.ReadToEnd
        IO5_Read.Close()

        ' The question total is read on every start, so a quiz's length comes only from this file
        ' and not from how many question files exist.
        FileName6 = Trim(lbllocation.Text + "\" + lbltitle.Text + "Quiz\numberofquestions.txt")
        IO6_Read = System.IO.File.OpenText(FileName6)
        lblnumberofquestions.Text = IO6_Read.ReadToEnd
        IO6_Read.Close()



        ' The answer letter is turned into a list index matching the order the choices are added
        ' below. For example, "b" in 1an.txt becomes "1", the second item. Any other text is left
        ' unchanged.
        If lblanswer.Text = "a" Then lblanswer.Text = "0"
        If lblanswer.Text = "b" Then lblanswer.Text = "1"
        If lblanswer.Text = "c" Then lblanswer.Text = "2"
        If lblanswer.Text = "d" Then lblanswer.Text = "3"
        ' The list is cleared before the four choices are added, so items 0 to 3 are always a, b,
        ' c and d of the current question.
        lstabcd.Items.Clear()
        lstabcd.Items.Add(lbla.Text)
        lstabcd.Items.Add(lblb.Text)
        lstabcd.Items.Add(lblc.Text)
        lstabcd.Items.Add(lbld.Text)
        Label6.Text = lbltitle.Text


        ' Shows progress as "Question n/total", for example "Question 1/10".
        Label7.Text = "Question " + lblquestionnumber.Text + "/" + lblnumberofquestions.Text


    End Sub

    ''' <summary>
    ''' Next Question button. The current answer is scored before the quiz moves on, so the last
    ''' question is counted too.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Only wrong answers are counted, so the Then branch is empty. With no choice selected,
        ' SelectedIndex is -1 and never matches, which counts as wrong. For example, answer "c"
        ' maps to "2", and picking the third item (index 2) is not counted as wrong.
        If lstabcd.SelectedIndex = lblanswer.Text Then
        Else
            ' The text "0" plus 1 is added as a number and stored back as "1".
            lblwronganswers.Text = lblwronganswers.Text + 1
        End If
        ' The end test compares the two values as text. The quiz finishes after answering the
        ' question whose number reads the same as numberofquestions.txt, for example "10" and
        ' "10".
        If lblquestionnumber.Text = lblnumberofquestions.Text Then
            TabPage1.Hide()
            TabPage2.Hide()
            TabPage3.Show()
            Dim score As Integer
            ' The score is the total minus the wrong count. For example, 10 questions with 3 wrong
            ' gives 7, shown as "7/10".
            score = lblnumberofquestions.Text - lblwronganswers.Text
            lblresult.Text = score & "/" & lblnumberofquestions.Text
        Else
            ' The counter moves on before any files are read, so every path below names the next
            ' question. For example, "2" + 1 gives "3", which reads 3.txt, 3a.txt and so on.
            lblquestionnumber.Text = lblquestionnumber.Text + 1
            Dim IO_Read As System.IO.StreamReader
            Dim FileName As String
            Dim IO1_Read As System.IO.StreamReader
            Dim FileName1 As String
            Dim IO2_Read As System.IO.StreamReader
            Dim FileName2 As String
            Dim IO3_Read As System.IO.StreamReader
            Dim FileName3 As String
            Dim IO6_Read As System.IO.StreamReader
            Dim FileName6 As String
            Dim IO7_Read As System.IO.StreamReader
            Dim FileName7 As String

            FileName = Trim(lbllocation.Text + "\" + lbltitle.Text + "Quiz\" + lblquestionnumber.Text + ".txt")
            IO_Read = System.IO.File.OpenText(FileName)
            lblquestion.Text = IO_Read.ReadToEnd
            IO_Read.Close()

            FileName1 = Trim(lbllocation.Text + "\" + lbltitle.Text + "Quiz\" + lblquestionnumber.Text + "a.txt")
            IO1_Read = System.IO.File.OpenText(FileName1)
            lbla.Text = IO1_Read.ReadToEnd
            IO1_Read.Close()

            FileName2 = Trim(lbllocation.Text + "\" + lbltitle.Text + "Quiz\" + lblquestionnumber.Text + "b.txt")
            IO2_Read = System.IO.File.OpenText(FileName2)
            lblb.Text = IO2_Read.ReadToEnd
            IO2_Read.Close()

            FileName3 = Trim(lbllocation.Text + "\" + lbltitle.Text + "Quiz\" + lblquestionnumber.Text + "c.txt")
            IO3_Read = System.IO.File.OpenText(FileName3)
            lblc.Text = IO3_Read.ReadToEnd
            IO3_Read.Close()


            Dim FileName4 As String
            Dim IO4_Read As System.IO.StreamReader
            FileName4 = Trim(lbllocation.Text + "\" + lbltitle.Text + "Quiz\" + lblquestionnumber.Text + "d.txt")
            IO4_Read = System.IO.File.OpenText(FileName4)
            lbld.Text = IO4_Read.ReadToEnd
            IO4_Read.Close()


            FileName6 = Trim(lbllocation.Text + "\" + lbltitle.Text + "Quiz\numberofquestions.txt")
            IO6_Read = System.IO.File.OpenText(FileName6)
            lblanswer.Text = IO6_Read.ReadToEnd
            IO6_Read.Close()

            ' The list is rebuilt in a to d order so SelectedIndex lines up with the mapped answer
            ' index on the next press.
            lstabcd.Items.Clear()
            lstabcd.Items.Add(lbla.Text)
            lstabcd.Items.Add(lblb.Text)
            lstabcd.Items.Add(lblc.Text)
            lstabcd.Items.Add(lbld.Text)

            Label7.Text = "Question " + lblquestionnumber.Text + "/" + lblnumberofquestions.Text
            ' lblanswer is set here from the question's "an" file, so this read decides what the
            ' next press of Button3 compares against.
            FileName7 = Trim(lbllocation.Text + "\" + lbltitle.Text + "Quiz\" + lblquestionnumber.Text + "an.txt")
            IO7_Read = System.IO.File.OpenText(FileName7)
            lblanswer.Text = IO7_Read.ReadToEnd
            IO7_Read.Close()


            ' Digits are blanked before letters are mapped, so only a letter a to d gives an
            ' index. This order matters because mapping first would turn "a" into "0" and then
            ' blank it. For example, "c" becomes "2".
            If lblanswer.Text = "0" Then lblanswer.Text = ""
            If lblanswer.Text = "1" Then lblanswer.Text = ""
            If lblanswer.Text = "2" Then lblanswer.Text = ""
            If lblanswer.Text = "3" Then lblanswer.Text = ""
            If lblanswer.Text = "a" Then lblanswer.Text = "0"
            If lblanswer.Text = "b" Then lblanswer.Text = "1"
            If lblanswer.Text = "c" Then lblanswer.Text = "2"
            If lblanswer.Text = "d" Then lblanswer.Text = "3"
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Returns to the quiz list page and hides the question and result pages. The counters are
        ' left as they are until Button1 resets them.
        TabPage1.Show()
        TabPage2.Hide()
        TabPage3.Hide()

    End Sub


    Private Sub Button2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button2.MouseDown
        ' The buttons have no MouseUp handler, so the pressed skin stays until the pointer leaves
        ' the button.
        Button2.BackgroundImage = My.Resources.button_pressed
    End Sub

    Private Sub Button2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Button2.BackgroundImage = My.Resources.button_unpressed
    End Sub


    Private Sub Button3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button3.MouseDown
        Button3.BackgroundImage = My.Resources.button_pressed
    End Sub

    Private Sub Button3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.MouseLeave
        Button3.BackgroundImage = My.Resources.button_unpressed
    End Sub

    Private Sub Button1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseDown
        Button1.BackgroundImage = My.Resources.button_pressed
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackgroundImage = My.Resources.button_unpressed
    End Sub


    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' These caption icons each show another form of the program through its default instance:
        ' Createnew here, Help and Remove below.
        Createnew.Show()
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        Help.Show()
    End Sub

    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        Remove.Show()
    End Sub


    Private Sub PictureBox2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseMove
        ' The hover skin is set on every pointer move and reset to unhover when the pointer
        ' leaves, matching PictureBox8 and PictureBox10.
        PictureBox2.BackgroundImage = My.Resources.hover
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseLeave
        PictureBox2.BackgroundImage = My.Resources.unhover
    End Sub

    Private Sub PictureBox10_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox10.MouseMove
        PictureBox10.BackgroundImage = My.Resources.hover
    End Sub

    Private Sub PictureBox10_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.MouseLeave
        PictureBox10.BackgroundImage = My.Resources.unhover
    End Sub


    Private Sub PictureBox8_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox8.MouseMove
        PictureBox8.BackgroundImage = My.Resources.hover
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.MouseLeave
        PictureBox8.BackgroundImage = My.Resources.unhover
    End Sub

    ''' <summary>
    ''' This is the caption-bar minimize button; its skin handlers are the PictureBox1_* methods
    ''' above.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        WindowState = FormWindowState.Minimized
    End Sub
End Class
