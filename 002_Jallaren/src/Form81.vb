''' <summary>
''' Declares the public class Form81, which adds no members or behaviour here.
''' </summary>
Public Class Form81

End Class
