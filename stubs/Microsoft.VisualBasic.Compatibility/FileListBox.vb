' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility), which is not
' on this machine: only the FileListBox members that the program calls beyond ListBox.
Namespace VB6

    ''' <summary>
    ''' A list of the names, without folder, of the files in Path that match Pattern. Setting
    ''' either property, even to the value it already has, reads the folder again.
    ''' </summary>
    Public Class FileListBox
        Inherits ListBox

        Private folder As String = Directory.GetCurrentDirectory()
        Private filePattern As String = "*.*"
        Private refilling As Boolean

        ''' <summary>The names are listed in order, as in the VB6 control.</summary>
        Public Sub New()
            Sorted = True
        End Sub

        Public Property Path() As String
            Get
                Return folder
            End Get
            Set(ByVal value As String)
                folder = value
                Refill()
            End Set
        End Property

        Public Property Pattern() As String
            Get
                Return filePattern
            End Get
            Set(ByVal value As String)
                filePattern = value
                Refill()
            End Set
        End Property

        ''' <summary>
        ''' Clearing the list drops the selection; the form's handler reads SelectedItem, so no
        ''' SelectedIndexChanged is raised while the list is filled.
        ''' </summary>
        Private Sub Refill()
            refilling = True
            Items.Clear()
            For Each file As FileInfo In New DirectoryInfo(folder).GetFiles(filePattern)
                Items.Add(file.Name)
            Next
            refilling = False
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As System.EventArgs)
            If Not refilling Then MyBase.OnSelectedIndexChanged(e)
        End Sub
    End Class
End Namespace
