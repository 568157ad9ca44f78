Partial Public Class Form42
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Repaints the fifteen away-win count buttons on Form5 from antaltvaor_grundram. Each button
    ''' is reset to white first, so a count that is no longer selected does not stay gold from an
    ''' earlier load. The mapping runs in reverse: index 0 lights Button45 and index 14 lights
    ''' Button31. After the colours are set, Form3.Laddaform5 is called and then
    ''' Form5.check_antal_tvaor_grundram, in that order.
    ''' </summary>
    Sub Ladda_antal_tvaor_grundram()

        Form5.Button45.BackColor = Color.White
        Form5.Button44.BackColor = Color.White
        Form5.Button43.BackColor = Color.White
        Form5.Button42.BackColor = Color.White
        Form5.Button41.BackColor = Color.White
        Form5.Button40.BackColor = Color.White
        Form5.Button39.BackColor = Color.White
        Form5.Button38.BackColor = Color.White
        Form5.Button37.BackColor = Color.White
        Form5.Button36.BackColor = Color.White
        Form5.Button35.BackColor = Color.White
        Form5.Button34.BackColor = Color.White
        Form5.Button33.BackColor = Color.White
        Form5.Button32.BackColor = Color.White
        Form5.Button31.BackColor = Color.White

        ' Each flag is tested on its own, so any mix of counts can be gold at once. If every flag
        ' is False, all fifteen buttons stay white.
        If antaltvaor_grundram(0) = True Then Form5.Button45.BackColor = Color.Gold
        If antaltvaor_grundram(1) = True Then Form5.Button44.BackColor = Color.Gold
        If antaltvaor_grundram(2) = True Then Form5.Button43.BackColor = Color.Gold
        If antaltvaor_grundram(3) = True Then Form5.Button42.BackColor = Color.Gold
        If antaltvaor_grundram(4) = True Then Form5.Button41.BackColor = Color.Gold
        If antaltvaor_grundram(5) = True Then Form5.Button40.BackColor = Color.Gold
        If antaltvaor_grundram(6) = True Then Form5.Button39.BackColor = Color.Gold
        If antaltvaor_grundram(7) = True Then Form5.Button38.BackColor = Color.Gold
        If antaltvaor_grundram(8) = True Then Form5.Button37.BackColor = Color.Gold
        If antaltvaor_grundram(9) = True Then Form5.Button36.BackColor = Color.Gold
        If antaltvaor_grundram(10) = True Then Form5.Button35.BackColor = Color.Gold
        If antaltvaor_grundram(11) = True Then Form5.Button34.BackColor = Color.Gold
        If antaltvaor_grundram(12) = True Then Form5.Button33.BackColor = Color.Gold
        If antaltvaor_grundram(13) = True Then Form5.Button32.BackColor = Color.Gold
        If antaltvaor_grundram(14) = True Then Form5.Button31.BackColor = Color.Gold
        Form3.Laddaform5()
        Form5.check_antal_tvaor_grundram()
    End Sub

    ''' <summary>
    ''' Works the same way for draws, on Button16 to Button30. It is also reversed:
    ''' antalkryss_grundram index 0 lights Button30 and index 14 lights Button16. Form3.Laddaform5
    ''' runs before Form5.Check_antal_kryss_grundram.
    ''' </summary>
    Sub Ladda_antal_kryss_grundram()

        Form5.Button30.BackColor = Color.White
        Form5.Button29.BackColor = Color.White
        Form5.Button28.BackColor = Color.White
        Form5.Button27.BackColor = Color.White
        Form5.Button26.BackColor = Color.White
        Form5.Button25.BackColor = Color.White
        Form5.Button24.BackColor = Color.White
        Form5.Button23.BackColor = Color.White
        Form5.Button22.BackColor = Color.White
        Form5.Button21.BackColor = Color.White
        Form5.Button20.BackColor = Color.White
        Form5.Button19.BackColor = Color.White
        Form5.Button18.BackColor = Color.White
        Form5.Button17.BackColor = Color.White
        Form5.Button16.BackColor = Color.White

        If antalkryss_grundram(0) = True Then Form5.Button30.BackColor = Color.Gold
        If antalkryss_grundram(1) = True Then Form5.Button29.BackColor = Color.Gold
        If antalkryss_grundram(2) = True Then Form5.Button28.BackColor = Color.Gold
        If antalkryss_grundram(3) = True Then Form5.Button27.BackColor = Color.Gold
        If antalkryss_grundram(4) = True Then Form5.Button26.BackColor = Color.Gold
        If antalkryss_grundram(5) = True Then Form5.Button25.BackColor = Color.Gold
        If antalkryss_grundram(6) = True Then Form5.Button24.BackColor = Color.Gold
        If antalkryss_grundram(7) = True Then Form5.Button23.BackColor = Color.Gold
        If antalkryss_grundram(8) = True Then Form5.Button22.BackColor = Color.Gold
        If antalkryss_grundram(9) = True Then Form5.Button21.BackColor = Color.Gold
        If antalkryss_grundram(10) = True Then Form5.Button20.BackColor = Color.Gold
        If antalkryss_grundram(11) = True Then Form5.Button19.BackColor = Color.Gold
        If antalkryss_grundram(12) = True Then Form5.Button18.BackColor = Color.Gold
        If antalkryss_grundram(13) = True Then Form5.Button17.BackColor = Color.Gold
        If antalkryss_grundram(14) = True Then Form5.Button16.BackColor = Color.Gold
        Form3.Laddaform5()
        Form5.Check_antal_kryss_grundram()
    End Sub

    ''' <summary>
    ''' Works the same way for home wins, but the mapping runs forward: antalettor_grundram index 0
    ''' lights Button1 and index 14 lights Button15. A maintainer copying one of the other two
    ''' methods must not reverse this one.
    ''' </summary>
    Sub Ladda_antal_ettor_grundram()

        Form5.Button1.BackColor = Color.White
        Form5.Button2.BackColor = Color.White
        Form5.Button3.BackColor = Color.White
        Form5.Button4.BackColor = Color.White
        Form5.Button5.BackColor = Color.White
        Form5.Button6.BackColor = Color.White
        Form5.Button7.BackColor = Color.White
        Form5.Button8.BackColor = Color.White
        Form5.Button9.BackColor = Color.White
        Form5.Button10.BackColor = Color.White
        Form5.Button11.BackColor = Color.White
        Form5.Button12.BackColor = Color.White
        Form5.Button13.BackColor = Color.White
        Form5.Button14.BackColor = Color.White
        Form5.Button15.BackColor = Color.White

        If antalettor_grundram(0) = True Then Form5.Button1.BackColor = Color.Gold
        If antalettor_grundram(1) = True Then Form5.Button2.BackColor = Color.Gold
        If antalettor_grundram(2) = True Then Form5.Button3.BackColor = Color.Gold
        If antalettor_grundram(3) = True Then Form5.Button4.BackColor = Color.Gold
        If antalettor_grundram(4) = True Then Form5.Button5.BackColor = Color.Gold
        If antalettor_grundram(5) = True Then Form5.Button6.BackColor = Color.Gold
        If antalettor_grundram(6) = True Then Form5.Button7.BackColor = Color.Gold
        If antalettor_grundram(7) = True Then Form5.Button8.BackColor = Color.Gold
        If antalettor_grundram(8) = True Then Form5.Button9.BackColor = Color.Gold
        If antalettor_grundram(9) = True Then Form5.Button10.BackColor = Color.Gold
        If antalettor_grundram(10) = True Then Form5.Button11.BackColor = Color.Gold
        If antalettor_grundram(11) = True Then Form5.Button12.BackColor = Color.Gold
        If antalettor_grundram(12) = True Then Form5.Button13.BackColor = Color.Gold
        If antalettor_grundram(13) = True Then Form5.Button14.BackColor = Color.Gold
        If antalettor_grundram(14) = True Then Form5.Button15.BackColor = Color.Gold
        Form3.Laddaform5()
        Form5.Check_antal_ettor_grundram()
    End Sub

    ''' <summary>
    ''' Rebuilds Form16 through Form3.Laddaform16, which shows it; as after a coupon load (Form3.Kupongval_tabell.vb)
    ''' it is hidden again, so it does not cover Form4 and Form5.
    ''' </summary>
    Sub Ladda_konverteringstabell()
        Form3.Laddaform16()
        Form16.Hide()
    End Sub

    Sub Ladda_utgangsfilter()
        Dim match As Integer
        ' Both grids are rebuilt for the restored coupon (one row per match) before they are written.
        Form3.Laddaform7()
        Form3.LADDAFORM4()

        ' The outer variable match indexes the first dimension of utgangssystem and selects grid
        ' column match + 1, so columns 2 to 201 are written and columns 0 and 1 are left alone.
        ' The inner i selects row i - 1, so the rows are zero-based while the array is one-based.
        For match = 1 To 200
            For i = 1 To spelobjekt
                ' The third index holds the three sign flags 1, X and 2. The eight tests cover
                ' every True/False mix and exclude one another, so exactly one text is written per
                ' cell. For example, flags True, False, True give "1  2".
                If utgangssystem(match, i, 1) = True And utgangssystem(match, i, 2) = True And utgangssystem(match, i, 3) = True Then Form7.DataGridView1.Rows.Item(i - 1).Cells(match + 1).Value = "1X2"
                If utgangssystem(match, i, 1) = True And utgangssystem(match, i, 2) = True And utgangssystem(match, i, 3) = False Then Form7.DataGridView1.Rows.Item(i - 1).Cells(match + 1).Value = "1X"
                ' The leading and inner spaces keep each sign near a fixed horizontal place in the
                ' cell, so X and 2 line up roughly down the column.
                If utgangssystem(match, i, 1) = True And utgangssystem(match, i, 2) = False And utgangssystem(match, i, 3) = True Then Form7.DataGridView1.Rows.Item(i - 1).Cells(match + 1).Value = "1  2"
                If utgangssystem(match, i, 1) = False And utgangssystem(match, i, 2) = True And utgangssystem(match, i, 3) = True Then Form7.DataGridView1.Rows.Item(i - 1).Cells(match + 1).Value = "  X2"
                If utgangssystem(match, i, 1) = True And utgangssystem(match, i, 2) = False And utgangssystem(match, i, 3) = False Then Form7.DataGridView1.Rows.Item(i - 1).Cells(match + 1).Value = "1"
                If utgangssystem(match, i, 1) = False And utgangssystem(match, i, 2) = True And utgangssystem(match, i, 3) = False Then Form7.DataGridView1.Rows.Item(i - 1).Cells(match + 1).Value = "  X"
                If utgangssystem(match, i, 1) = False And utgangssystem(match, i, 2) = False And utgangssystem(match, i, 3) = True Then Form7.DataGridView1.Rows.Item(i - 1).Cells(match + 1).Value = "     2"
                ' When no sign is set, the cell is written as an empty string, so an old value
                ' does not remain in it.
                If utgangssystem(match, i, 1) = False And utgangssystem(match, i, 2) = False And utgangssystem(match, i, 3) = False Then Form7.DataGridView1.Rows.Item(i - 1).Cells(match + 1).Value = ""
            Next
        Next

        ' In this loop match is reused as the sign index 1 to 3, not as a column counter.
        ' egentabell(i, 1..3) goes to Form4 row i - 1, columns 22, 23 and 24.
        For i = 1 To spelobjekt
            For match = 1 To 3
                Form4.DataGridView1.Rows.Item(i - 1).Cells(21 + match).Value = egentabell(i, match)
            Next
        Next
    End Sub

    Private Sub DataGridView1_CellBorderStyleChanged(sender As Object, e As EventArgs) Handles DataGridView1.CellBorderStyleChanged

    End Sub

    ''' <summary>
    ''' Fills TextBox1 from the clicked row. On Error Resume Next makes every failing statement be
    ''' skipped silently, so a bad cell leaves TextBox1 with its previous text.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        On Error Resume Next
        ' The row is taken from CurrentRow rather than from e, so the text always comes from the
        ' selected row, whichever column was clicked.
        Dim i As Integer = DataGridView1.CurrentRow.Index
        If (i - 1) < 0 Then i = 0
        ' Column 2 is always read. A cell whose Value is Nothing makes ToString fail; the
        ' assignment is then skipped and hela stays empty.
        Dim hela As String = Me.DataGridView1.Item(2, i).Value.ToString()
        ' Drops the last four characters of the text. For example, "system.txt" has length 10, so
        ' Mid(hela, 1, 6) gives "system". With fewer than four characters the length would be
        ' negative and Mid raises an error, which is skipped, so the text box is not changed.
        TextBox1.Text = Mid(hela, 1, Len(hela) - 4)

    End Sub
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class
