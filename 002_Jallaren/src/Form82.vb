''' <summary>
''' Declares the public class Form82, which adds no members or behaviour here.
''' </summary>
Public Class Form82

End Class
