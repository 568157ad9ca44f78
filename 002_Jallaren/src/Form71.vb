Public Class Form71

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Form71_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Show()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Cancelling only sets avbryt and hides the window. Nothing in this form clears the flag,
        ' and Hide keeps the instance for reuse.
        avbryt = True
        Hide()
    End Sub
End Class
