''' <summary>
''' The coupon grid at the top of the workspace. Form3.LADDAFORM4 fills DataGridView1 with one row
''' per match: teams in columns 0-1, the base-frame signs 1, X, 2 in columns 2-4, then SFT, TTT,
''' Odds, the ranks and the drawn values. Label1 shows the coupon number and PictureBox1-5 the
''' logo of the game. A click on a sign cell switches that sign of the base frame.
''' </summary>
Public Class Form4

    ''' <summary>
    ''' Switches grundram(match, sign) for a click on columns 2-4 of a match row (column 2 is the
    ''' sign 1, column 3 X and column 4 the sign 2), redraws the grid and the hedge counts on Form2
    ''' through LADDAFORM4, and marks the reduction stale through Form2.Stoppared.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 Or e.RowIndex >= spelobjekt Then Exit Sub
        If e.ColumnIndex < 2 Or e.ColumnIndex > 4 Then Exit Sub

        Dim match As Integer = e.RowIndex + 1
        Dim tecken As Integer = e.ColumnIndex - 1

        grundram(match, tecken) = Not grundram(match, tecken)

        Form3.LADDAFORM4()
        Form2.Stoppared()
    End Sub

End Class
