''' <summary>
''' Declares the public class Form97, which adds no members or behaviour here.
''' </summary>
Public Class Form97

End Class
