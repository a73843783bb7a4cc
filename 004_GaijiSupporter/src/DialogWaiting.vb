''' <summary>
''' A class with an empty body; it adds no members or handlers.
''' </summary>
Public Class DialogWaiting

End Class
