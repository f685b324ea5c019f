<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's own forms on the test's thread, through their default instances as the
''' program joins them, against the quizzes folder under the temporary HOME that the test command
''' sets. Each test starts from an empty quizzes folder and closes every form it leaves open.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected Shared ReadOnly Quizzes As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Talrotia_Quizzer_Quizzes")

    Protected Sub New()
        Assert.StartsWith(Path.GetTempPath(), Quizzes)
        If Directory.Exists(Quizzes) Then Directory.Delete(Quizzes, True)
        Directory.CreateDirectory(Quizzes)
    End Sub

    Friend ReadOnly Property Forms As Global.SelviTor.My.MyProject.MyForms
        Get
            Return Global.SelviTor.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Shows the main window as the program's start does, and lets it load.</summary>
    Protected Function StartMainWindow() As Global.SelviTor.Form1
        Forms.Form1.Show()
        Application.DoEvents()
        Return Forms.Form1
    End Function

    ''' <summary>Raises Click on a control as a mouse click does, then lets the forms react.</summary>
    Protected Shared Sub ClickOn(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, New Object() {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>Gives the window manager up to five seconds to carry out a request.</summary>
    Protected Shared Function Eventually(ByVal condition As Func(Of Boolean)) As Boolean
        Dim deadline As Date = Date.Now.AddSeconds(5)
        Do Until condition() OrElse Date.Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
        Return condition()
    End Function

    ''' <summary>Writes the quiz named title in the program's format: Nan.txt holds the right letter.</summary>
    Protected Shared Sub WriteQuiz(ByVal title As String, ByVal description As String, ByVal ParamArray questions As String()())
        Dim folder As String = Path.Combine(Quizzes, title & "Quiz")
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(Quizzes, title), description)
        File.WriteAllText(Path.Combine(folder, "numberofquestions.txt"), questions.Length.ToString())
        Dim suffixes As String() = {"", "a", "b", "c", "d", "an"}
        For n As Integer = 1 To questions.Length
            For i As Integer = 0 To 5
                File.WriteAllText(Path.Combine(folder, n & suffixes(i) & ".txt"), questions(n - 1)(i))
            Next
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            open.Dispose()
        Next
    End Sub
End Class
