''' <summary>
''' Declares the public class Form91, which adds no members or behaviour here.
''' </summary>
Public Class Form91

End Class
