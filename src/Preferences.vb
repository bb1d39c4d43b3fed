''' <summary>
''' Declares the Preferences window that MainForm's Preferences menu item opens.
''' </summary>
Public Class Preferences

End Class
