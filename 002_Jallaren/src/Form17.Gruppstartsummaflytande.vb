Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Public parameterless routine whose body runs no statements, so calling it returns
    ''' immediately and changes no form state.
    ''' </summary>
    Public Sub gruppstartsummaflytande()


    End Sub
End Class
