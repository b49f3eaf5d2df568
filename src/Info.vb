''' <summary>
''' Info window, opened by the Info button of the main window. It shows the program's name and version.
''' </summary>
Public Class Info

End Class
