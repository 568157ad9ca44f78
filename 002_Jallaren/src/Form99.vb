''' <summary>
''' Declares the public class Form99, which adds no members or behaviour here.
''' </summary>
Public Class Form99

End Class
