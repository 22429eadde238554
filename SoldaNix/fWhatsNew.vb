''' <summary>
''' The what's-new note: shown at start when My.Settings.StartupNote is set, and from the menu.
''' </summary>
Public Class fWhatsNew

End Class
