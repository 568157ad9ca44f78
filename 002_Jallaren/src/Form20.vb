''' <summary>
''' Poäng SFT (Svenska folket tipsar) on the base frame. TextBox1 to TextBox42 show SFT(match, sign) row by row
''' (filled by Form3.Laddaform20 and the game-file loader); TextBox48 and TextBox49 hold the
''' point limits min_sft_poang and max_sft_poang, and filter(49) keeps the rows whose point sum lies within them.
''' PictureBox1 shows how the rows of the base frame spread over the point sums.
''' </summary>
Public Class Form20

    ''' <summary>
    ''' Number of base-frame rows for each point sum, as last computed by Ritagraf.
    ''' </summary>
    Private fordelning(0) As Double

    ''' <summary>
    ''' Reads the two limits and switches the filter on. Text that is not a number leaves
    ''' everything as it was.
    ''' </summary>
    Public Sub check_sft_poang()
        If Not IsNumeric(TextBox48.Text) Or Not IsNumeric(TextBox49.Text) Then Exit Sub
        min_sft_poang = CInt(Val(TextBox48.Text))
        max_sft_poang = CInt(Val(TextBox49.Text))
        filter(49) = True
        check_knappar_farg()
        Ritagraf()
    End Sub

    ''' <summary>
    ''' Form6.Button38 is Gold while filter(49) is on; every change marks the reduction stale.
    ''' </summary>
    Sub check_knappar_farg()
        If filter(49) = True Then
            Form6.Button38.BackColor = Color.Gold
        Else
            Form6.Button38.BackColor = Color.WhiteSmoke
        End If
        Form2.Stoppared()
    End Sub

    ''' <summary>
    ''' Matches above spelobjekt do not exist and their rows are hidden.
    ''' </summary>
    Public Sub skapaantalspelobjekt()
        For r As Integer = 1 To 14
            Dim synlig As Boolean = (r <= spelobjekt)
            Controls("Label" & (4 + r)).Visible = synlig
            For c As Integer = 1 To 3
                Controls("TextBox" & (3 * (r - 1) + c)).Visible = synlig
            Next
        Next
    End Sub

    ''' <summary>
    ''' Works out, over the outcomes marked in grundram (all three where a match has none), how many
    ''' rows give each point sum, and sets the graph values of Module1: lowest and highest sum, the
    ''' drawing width, the number of sums, the highest row count and the step per sum and per row.
    ''' </summary>
    Public Sub Ritagraf()
        Dim hogsta As Integer = 0
        For m As Integer = 1 To spelobjekt
            Dim storst As Integer = 0
            For k As Integer = 1 To 3
                If SFT(m, k) > storst Then storst = SFT(m, k)
            Next
            hogsta = hogsta + storst
        Next
        ReDim fordelning(hogsta)
        fordelning(0) = 1
        For m As Integer = 1 To spelobjekt
            Dim ingen As Boolean = Not (grundram(m, 1) Or grundram(m, 2) Or grundram(m, 3))
            Dim ny(hogsta) As Double
            For summa As Integer = 0 To hogsta
                If fordelning(summa) > 0 Then
                    For k As Integer = 1 To 3
                        If (ingen Or grundram(m, k)) And summa + SFT(m, k) <= hogsta Then ny(summa + SFT(m, k)) += fordelning(summa)
                    Next
                End If
            Next
            fordelning = ny
        Next
        Dim lagst As Integer = -1
        Dim hogst As Integer = 0
        Dim flest As Double = 0
        For summa As Integer = 0 To hogsta
            If fordelning(summa) > 0 Then
                If lagst = -1 Then lagst = summa
                hogst = summa
                If fordelning(summa) > flest Then flest = fordelning(summa)
            End If
        Next
        If lagst = -1 Then lagst = 0
        min_graf_FT = lagst
        max_graf_FT = hogst
        px_graf_FT = PictureBox1.Width - 20
        xtalet_graf_FT = hogst - lagst + 1
        ytalet_graf_FT = flest
        xstegvarde_graf_FT = px_graf_FT / xtalet_graf_FT
        If flest > 0 Then ystegvarde_graf_ft = (PictureBox1.Height - 30) / flest Else ystegvarde_graf_ft = 0
        Label21.Text = "Lägsta möjliga poäng: " & lagst
        Label22.Text = "Högsta möjliga poäng: " & hogst
        PictureBox1.Invalidate()
    End Sub

    ''' <summary>
    ''' One bar per point sum; sums inside the limits are Gold while the filter is on.
    ''' </summary>
    Private Sub PictureBox1_Paint(sender As Object, e As PaintEventArgs) Handles PictureBox1.Paint
        If xtalet_graf_FT <= 0 Or fordelning.Length < 2 Then Exit Sub
        Dim golv As Integer = PictureBox1.Height - 20
        e.Graphics.DrawLine(Pens.Black, 10, golv, PictureBox1.Width - 10, golv)
        For summa As Integer = CInt(min_graf_FT) To CInt(max_graf_FT)
            If summa >= fordelning.Length Then Exit For
            Dim x As Single = 10 + (summa - min_graf_FT) * xstegvarde_graf_FT
            Dim h As Single = CSng(fordelning(summa) * ystegvarde_graf_ft)
            Dim pensel As Brush = Brushes.SteelBlue
            If filter(49) = True And summa >= min_sft_poang And summa <= max_sft_poang Then pensel = Brushes.Gold
            e.Graphics.FillRectangle(pensel, x, golv - h, Math.Max(1.0F, xstegvarde_graf_FT - 1), h)
        Next
        e.Graphics.DrawString(CStr(min_graf_FT), Font, Brushes.Black, 10, golv + 2)
        e.Graphics.DrawString(CStr(max_graf_FT), Font, Brushes.Black, PictureBox1.Width - 40, golv + 2)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        check_sft_poang()
    End Sub

    ''' <summary>
    ''' Switches the filter off and empties the limits.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        filter(49) = False
        TextBox48.Text = ""
        TextBox49.Text = ""
        check_knappar_farg()
        Ritagraf()
    End Sub

    ''' <summary>
    ''' Only digits are typed into the limits; Enter applies them.
    ''' </summary>
    Private Sub Grans_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox48.KeyPress, TextBox49.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            check_sft_poang()
            e.Handled = True
        ElseIf Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The graph follows the SFT values: Laddaform20 fills them at the start and with each coupon,
    ''' so the graph values of Module1 are set before a coupon is fetched.
    ''' </summary>
    Private Sub Varde_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged, TextBox2.TextChanged, TextBox3.TextChanged, TextBox4.TextChanged, TextBox5.TextChanged, TextBox6.TextChanged, TextBox7.TextChanged, TextBox8.TextChanged, TextBox9.TextChanged, TextBox10.TextChanged, TextBox11.TextChanged, TextBox12.TextChanged, TextBox13.TextChanged, TextBox14.TextChanged, TextBox15.TextChanged, TextBox16.TextChanged, TextBox17.TextChanged, TextBox18.TextChanged, TextBox19.TextChanged, TextBox20.TextChanged, TextBox21.TextChanged, TextBox22.TextChanged, TextBox23.TextChanged, TextBox24.TextChanged, TextBox25.TextChanged, TextBox26.TextChanged, TextBox27.TextChanged, TextBox28.TextChanged, TextBox29.TextChanged, TextBox30.TextChanged, TextBox31.TextChanged, TextBox32.TextChanged, TextBox33.TextChanged, TextBox34.TextChanged, TextBox35.TextChanged, TextBox36.TextChanged, TextBox37.TextChanged, TextBox38.TextChanged, TextBox39.TextChanged, TextBox40.TextChanged, TextBox41.TextChanged, TextBox42.TextChanged
        Ritagraf()
    End Sub
End Class
