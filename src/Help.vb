''' <summary>
''' The Hilfe-Box: one read-only text on how the main window is used.
''' </summary>
Public Class Help

End Class
