''' <summary>
''' About window, opened from Help > About on the main window.
''' </summary>
Public Class Form2

End Class
