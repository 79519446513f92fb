''' <summary>
''' The class body is empty: it adds no fields, methods or event handlers.
''' </summary>
Public Class OpenWarning

End Class
