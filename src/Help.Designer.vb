<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Help
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(8)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "To take a quiz, pick it in the list on the main window and press Start Quiz. Choose an answer and press Next Question. After the last question you see your score; Go back to Start Page returns to the list." & vbCrLf & vbCrLf & _
            "To create a quiz, click the first icon at the top right of the main window. Type a name and a description, choose the number of questions, then type each question, its four choices and the letter (a to d) of the right one, and press Create Quiz." & vbCrLf & vbCrLf & _
            "To remove a quiz, click the second icon at the top right of the main window, choose the quiz and press Remove Quiz."
        '
        'Help
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 260)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Help"
        Me.Text = "Help"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
