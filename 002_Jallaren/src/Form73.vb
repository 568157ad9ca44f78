''' <summary>
''' Form73 "Omsättning, jackpot och utdelning": the base-frame filter on the expected number of
''' winners (filter(140)). TextBox1-39 show the public shares SFT per match and sign; Form17's
''' Filtrera_poangprodukt multiplies them along a row, multiplies by the turnover (omsattning,
''' TextBox45) and keeps the row when the result lies between antalvinnare_min and
''' antalvinnare_max (NumericUpDown3 and 4), widened by konfidens (TextBox40). TextBox41-43 hold
''' the extra money, total prize sum and jackpot that Form3 fills when a coupon is fetched.
''' Panel1 covers the rows of matches 9-13 when the coupon has fewer matches.
''' </summary>
Public Class Form73

    ''' <summary>
    ''' Button1 switches the filter on and off. aktiveradpoangprodukt and filter(140) follow each
    ''' other, and Form6.Button19 shows the state, as Form3.Laddaform73 sets them.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        aktiveradpoangprodukt = Not aktiveradpoangprodukt
        filter(140) = aktiveradpoangprodukt
        Visa_aktiv()
        Form2.Stoppared()
    End Sub

    Private Sub Visa_aktiv()
        If aktiveradpoangprodukt Then
            Button1.BackColor = Color.Gold
            Button1.Text = "Filtret är aktivt"
            Form6.Button19.BackColor = Color.Gold
        Else
            Button1.BackColor = Color.White
            Button1.Text = "Aktivera filtret"
            Form6.Button19.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Shows the payout per winner the chosen winner range gives: the total prize sum divided by
    ''' the maximum and by the minimum number of winners.
    ''' </summary>
    Private Sub Visa_utdelning()
        Dim pott As Double = Val(TextBox42.Text)
        If NumericUpDown3.Value > 0 And NumericUpDown4.Value > 0 Then
            TextBox44.Text = Int(pott / NumericUpDown4.Value) & " - " & Int(pott / NumericUpDown3.Value) & " kr"
        Else
            TextBox44.Text = "-"
        End If
    End Sub

    Private Sub NumericUpDown3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown3.ValueChanged
        Dim andrat As Boolean = antalvinnare_min <> CInt(NumericUpDown3.Value)
        antalvinnare_min = CInt(NumericUpDown3.Value)
        Visa_utdelning()
        If andrat And aktiveradpoangprodukt Then Form2.Stoppared()
    End Sub

    Private Sub NumericUpDown4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown4.ValueChanged
        Dim andrat As Boolean = antalvinnare_max <> CInt(NumericUpDown4.Value)
        antalvinnare_max = CInt(NumericUpDown4.Value)
        Visa_utdelning()
        If andrat And aktiveradpoangprodukt Then Form2.Stoppared()
    End Sub

    ''' <summary>
    ''' The money boxes hold texts such as "1500000 kr:"; Val reads the leading number.
    ''' </summary>
    Private Sub TextBox45_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox45.TextChanged
        omsattning = Val(TextBox45.Text)
    End Sub

    Private Sub TextBox43_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox43.TextChanged
        jackpott = CSng(Val(TextBox43.Text))
    End Sub

    Private Sub TextBox41_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox41.TextChanged
        extrapangar = CSng(Val(TextBox41.Text))
    End Sub

    Private Sub TextBox42_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox42.TextChanged
        totalvinst = CDbl(Val(TextBox42.Text))
        Visa_utdelning()
    End Sub

    Private Sub TextBox40_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox40.TextChanged
        Dim andrat As Boolean = konfidens <> CSng(Val(TextBox40.Text))
        konfidens = CSng(Val(TextBox40.Text))
        If andrat And aktiveradpoangprodukt Then Form2.Stoppared()
    End Sub

    Private Sub Form73_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        TextBox40.Text = konfidens
        Visa_aktiv()
        Visa_utdelning()
    End Sub
End Class
