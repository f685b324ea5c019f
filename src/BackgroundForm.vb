''' <summary>
''' The backdrop that Form1 shows behind itself when it loads and closes with itself.
''' </summary>
Public Class BackgroundForm

End Class
