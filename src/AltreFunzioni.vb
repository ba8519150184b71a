''' <summary>
''' Declares the page class with no members or event handlers of its own.
''' </summary>
Public Class AltreFunzioni
End Class
