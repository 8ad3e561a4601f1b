''' <summary>
''' Declares the ProgressWindow class, which defines no members of its own.
''' </summary>
Public Class ProgressWindow

End Class
