Imports System.Reflection
Imports System.Runtime.CompilerServices

Module ExtensionMethods

    ''' <summary>
    ''' Sets the protected DoubleBuffered property of a control (Form1_Load uses it on the grids).
    ''' </summary>
    <Extension()>
    Public Sub DoubleBuffered(ByVal control As Control, ByVal value As Boolean)
        Dim pi As PropertyInfo = GetType(Control).GetProperty("DoubleBuffered", BindingFlags.Instance Or BindingFlags.NonPublic)
        pi.SetValue(control, value, Nothing)
    End Sub

End Module
