' Lets the form be dragged by Panel1 or Label1, sets how many of the ten question panels p1 to p10
' show from ComboBox1, and drives a picture-box close button. A left-button press stores the
' offset from the pointer to the form's corner in mouse_cursor. Each later drag move adds that
' offset back to the pointer position, so the press must come first.
Partial Public Class Createnew
    Inherits System.Windows.Forms.Form

    Private Sub Panel1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseMove, Label1.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim p As Point = MousePosition
            ' Example: with the form at (100,50) and a press at (130,60), the offset is (-30,-10);
            ' moving to (200,90) puts the form at (170,80), so the grab point stays under the
            ' pointer.
            p.Offset(mouse_cursor.X, mouse_cursor.Y)
            Me.Location = p
        End If
    End Sub

    ''' <summary>
    ''' Keeps the offset from the pointer to the form's top-left corner for Panel1_MouseMove.
    ''' </summary>
    Private Sub Panel1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown, Label1.MouseDown
        mouse_cursor = New Point(Me.Left - MousePosition.X, Me.Top - MousePosition.Y)
    End Sub

    ''' <summary>
    ''' Choosing N questions shows the panels p1 to pN and hides the rest; Button1_Click saves only
    ''' the visible ones.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim panels() As Panel = {p1, p2, p3, p4, p5, p6, p7, p8, p9, p10}
        For n As Integer = 0 To panels.Length - 1
            ' SelectedIndex 2 shows p1 to p3, and index -1 (no selection) hides all ten.
            panels(n).Visible = n <= ComboBox1.SelectedIndex
        Next
    End Sub

    ''' <summary>
    ''' Cancel closes the window without writing anything.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Createnew_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PictureBox3.Image = Me.Icon.ToBitmap
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        ' The opacity steps run back to back in this one handler before Close.
        Me.Opacity = 0.8
        Me.Opacity = 0.6
        Me.Opacity = 0.5
        Me.Opacity = 0.4
        Me.Opacity = 0.3
        Me.Opacity = 0.2
        Me.Opacity = 0.1
        Me.Close()
    End Sub

    Private Sub PictureBox7_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox7.MouseDown
        ' The three images give pressed, normal and hover looks; MouseMove sets the hover look on
        ' every move.
        Me.PictureBox7.Image = My.Resources.vistaclose3
    End Sub

    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.MouseLeave
        Me.PictureBox7.Image = My.Resources.vistaclose1
    End Sub

    Private Sub PictureBox7_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox7.MouseMove
        Me.PictureBox7.Image = My.Resources.vistaclose2
    End Sub

End Class
