''' <summary>
''' Declares the About window that MainForm shows from its About button.
''' </summary>
Public Class AboutForm

End Class
