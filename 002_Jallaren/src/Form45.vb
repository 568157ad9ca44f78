''' <summary>
''' Declares Form45 as an empty class with no fields, methods or handlers.
''' </summary>
Public Class Form45

End Class
