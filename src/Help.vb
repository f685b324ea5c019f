''' <summary>
''' Tells how to take, create and remove a quiz; the main window's help icon opens it.
''' </summary>
Public Class Help

End Class
