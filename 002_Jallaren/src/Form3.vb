Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridView1 As DataGridView

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Sets indices 1 through 250 of both flag sets to True on every load, leaving index 0 as
        ' it was, so all flags start set.
        For i = 1 To 250
            jamna_poang(i) = True
            ojamna_poang(i) = True
        Next


    End Sub
    Sub laddakupongen()


    End Sub


    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs)


    End Sub
End Class
