''' <summary>
''' Declares the class with no fields, methods or event handlers in its body.
''' </summary>
Public Class Form76

End Class
