Public Class Form98

    Private Sub Button4_Click_1(sender As Object, e As EventArgs)


    End Sub

    Private Sub HScrollBar1_Scroll(sender As Object, e As ScrollEventArgs)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click


        ' Hiding instead of closing keeps this form and its entered picks alive, so it can be
        ' shown again unchanged.
        Me.Hide()

        ' Going through the default instance reuses one Form97 window on every click instead of
        ' creating a new one.
        Form97.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)

    End Sub
End Class
