''' <summary>
''' Poäng FAT (favoritordning) on the base frame. TextBox1 to TextBox42 show FAT(match, sign) row by row
''' (filled by Form3.Laddaform21 and the game-file loader); TextBox48 and TextBox49 hold the
''' point limits fat_min_fat_poang and fat_max_fat_poang, and filter(50) keeps the rows whose point sum lies within them.
''' PictureBox1 shows how the rows of the base frame spread over the point sums.
''' </summary>
Public Class Form21

    ''' <summary>
    ''' Number of base-frame rows for each point sum, as last computed by Ritagraf.
    ''' </summary>
    Private fordelning(0) As Double

    ''' <summary>
    ''' Reads the two limits and switches the filter on. Text that is not a number leaves
    ''' everything as it was.
    ''' </summary>
    Public Sub check_fat_poang()
        If Not IsNumeric(TextBox48.Text) Or Not IsNumeric(TextBox49.Text) Then Exit Sub
        fat_min_fat_poang = CInt(Val(TextBox48.Text))
        fat_max_fat_poang = CInt(Val(TextBox49.Text))
        filter(50) = True
        check_knappar_farg()
        Ritagraf()
    End Sub

    ''' <summary>
    ''' Form6.Button34 is Gold while filter(50) is on; every change marks the reduction stale.
    ''' </summary>
    Sub check_knappar_farg()
        If filter(50) = True Then
            Form6.Button34.BackColor = Color.Gold
        Else
            Form6.Button34.BackColor = Color.WhiteSmoke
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
                If FAT(m, k) > storst Then storst = FAT(m, k)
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
                        If (ingen Or grundram(m, k)) And summa + FAT(m, k) <= hogsta Then ny(summa + FAT(m, k)) += fordelning(summa)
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
        fat_min_graf_FT = lagst
        fat_max_graf_FT = hogst
        fat_px_graf_FT = PictureBox1.Width - 20
        fat_xtalet_graf_FT = hogst - lagst + 1
        fat_ytalet_graf_FT = flest
        fat_xstegvarde_graf_FT = fat_px_graf_FT / fat_xtalet_graf_FT
        If flest > 0 Then fat_ystegvarde_graf_ft = (PictureBox1.Height - 30) / flest Else fat_ystegvarde_graf_ft = 0
        Label21.Text = "Lägsta möjliga poäng: " & lagst
        Label22.Text = "Högsta möjliga poäng: " & hogst
        PictureBox1.Invalidate()
    End Sub

    ''' <summary>
    ''' One bar per point sum; sums inside the limits are Gold while the filter is on.
    ''' </summary>
    Private Sub PictureBox1_Paint(sender As Object, e As PaintEventArgs) Handles PictureBox1.Paint
        If fat_xtalet_graf_FT <= 0 Or fordelning.Length < 2 Then Exit Sub
        Dim golv As Integer = PictureBox1.Height - 20
        e.Graphics.DrawLine(Pens.Black, 10, golv, PictureBox1.Width - 10, golv)
        For summa As Integer = CInt(fat_min_graf_FT) To CInt(fat_max_graf_FT)
            If summa >= fordelning.Length Then Exit For
            Dim x As Single = 10 + (summa - fat_min_graf_FT) * fat_xstegvarde_graf_FT
            Dim h As Single = CSng(fordelning(summa) * fat_ystegvarde_graf_ft)
            Dim pensel As Brush = Brushes.SteelBlue
            If filter(50) = True And summa >= fat_min_fat_poang And summa <= fat_max_fat_poang Then pensel = Brushes.Gold
            e.Graphics.FillRectangle(pensel, x, golv - h, Math.Max(1.0F, fat_xstegvarde_graf_FT - 1), h)
        Next
        e.Graphics.DrawString(CStr(fat_min_graf_FT), Font, Brushes.Black, 10, golv + 2)
        e.Graphics.DrawString(CStr(fat_max_graf_FT), Font, Brushes.Black, PictureBox1.Width - 40, golv + 2)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        check_fat_poang()
    End Sub

    ''' <summary>
    ''' Switches the filter off and empties the limits.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        filter(50) = False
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
            check_fat_poang()
            e.Handled = True
        ElseIf Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8) Then
            e.Handled = True
        End If
    End Sub
End Class
