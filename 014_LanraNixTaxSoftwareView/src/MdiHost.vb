''' <summary>
''' The main window: an MDI container whose menus open the program's screens.
''' </summary>
Public Class MdiHost
End Class
