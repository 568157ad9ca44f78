''' <summary>
''' What the point panels share. Form20 (SFT) and Form21 (FAT) draw how the base-frame rows spread over
''' the point sums; Form34 (point sums) and Form35 (point differences) keep eight E-tables A to H;
''' Form92 (Odds) and Form93 (TTT) draw the products of the active output system. Each form passes
''' its own Module1 values, globals, filter numbers and controls.
''' </summary>
Module Poanggraf

    ''' <summary>
    ''' Shows the Form6 indicator button Gold while its filter is on, else WhiteSmoke.
    ''' </summary>
    Friend Sub Poang_filterknapp_farg(ByVal knapp As Button, ByVal aktiv As Boolean)
        If aktiv = True Then
            knapp.BackColor = Color.Gold
        Else
            knapp.BackColor = Color.WhiteSmoke
        End If
    End Sub

    ''' <summary>
    ''' Matches above spelobjekt do not exist: their Label5 to Label18 and their three boxes
    ''' (TextBox1 to TextBox42, row by row) are hidden.
    ''' </summary>
    Friend Sub Poang_visa_spelobjekt(ByVal panel As Form)
        For r As Integer = 1 To 14
            Dim synlig As Boolean = (r <= spelobjekt)
            panel.Controls("Label" & (4 + r)).Visible = synlig
            For c As Integer = 1 To 3
                panel.Controls("TextBox" & (3 * (r - 1) + c)).Visible = synlig
            Next
        Next
    End Sub

    ''' <summary>
    ''' A key typed into a limit box: only digits and backspace get through. Returns True for Enter,
    ''' which the caller takes as "apply the limits".
    ''' </summary>
    Friend Function Poang_gransruta_tangent(ByVal e As KeyPressEventArgs) As Boolean
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            Return True
        ElseIf Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8) Then
            e.Handled = True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Works out, over the outcomes marked in grundram (all three where a match has none), how many
    ''' rows give each point sum with the values varden(match, sign), into fordelning. Sets the graph
    ''' values the form passes: lowest and highest sum, the drawing width, the number of sums, the
    ''' highest row count and the step per sum and per row; shows the lowest and highest sum.
    ''' </summary>
    Friend Sub Poang_rita_fordelning(ByVal varden As Array, ByRef fordelning() As Double,
                                     ByRef min_graf As Single, ByRef max_graf As Single, ByRef px_graf As Single,
                                     ByRef xtalet As Single, ByRef ytalet As Single, ByRef xstegvarde As Single, ByRef ystegvarde As Single,
                                     ByVal bildruta As PictureBox, ByVal lagsta As Label, ByVal hogsta_text As Label)
        Dim hogsta As Integer = 0
        For m As Integer = 1 To spelobjekt
            Dim storst As Integer = 0
            For k As Integer = 1 To 3
                If CInt(varden.GetValue(m, k)) > storst Then storst = CInt(varden.GetValue(m, k))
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
                        Dim poang As Integer = CInt(varden.GetValue(m, k))
                        If (ingen Or grundram(m, k)) And summa + poang <= hogsta Then ny(summa + poang) += fordelning(summa)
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
        min_graf = lagst
        max_graf = hogst
        px_graf = bildruta.Width - 20
        xtalet = hogst - lagst + 1
        ytalet = flest
        xstegvarde = px_graf / xtalet
        If flest > 0 Then ystegvarde = (bildruta.Height - 30) / flest Else ystegvarde = 0
        lagsta.Text = "Lägsta möjliga poäng: " & lagst
        hogsta_text.Text = "Högsta möjliga poäng: " & hogst
        bildruta.Invalidate()
    End Sub

    ''' <summary>
    ''' One bar per point sum from the graph values; sums inside min_poang to max_poang are Gold while
    ''' the filter is on.
    ''' </summary>
    Friend Sub Poang_rita_staplar(ByVal g As Graphics, ByVal bildruta As PictureBox, ByVal typsnitt As Font, ByVal fordelning() As Double,
                                  ByVal min_graf As Single, ByVal max_graf As Single, ByVal xtalet As Single,
                                  ByVal xstegvarde As Single, ByVal ystegvarde As Single,
                                  ByVal filter_pa As Boolean, ByVal min_poang As Integer, ByVal max_poang As Integer)
        If xtalet <= 0 Or fordelning.Length < 2 Then Exit Sub
        Dim golv As Integer = bildruta.Height - 20
        g.DrawLine(Pens.Black, 10, golv, bildruta.Width - 10, golv)
        For summa As Integer = CInt(min_graf) To CInt(max_graf)
            If summa >= fordelning.Length Then Exit For
            Dim x As Single = 10 + (summa - min_graf) * xstegvarde
            Dim h As Single = CSng(fordelning(summa) * ystegvarde)
            Dim pensel As Brush = Brushes.SteelBlue
            If filter_pa = True And summa >= min_poang And summa <= max_poang Then pensel = Brushes.Gold
            g.FillRectangle(pensel, x, golv - h, Math.Max(1.0F, xstegvarde - 1), h)
        Next
        g.DrawString(CStr(min_graf), typsnitt, Brushes.Black, 10, golv + 2)
        g.DrawString(CStr(max_graf), typsnitt, Brushes.Black, bildruta.Width - 40, golv + 2)
    End Sub

    ''' <summary>
    ''' Returns the active E-table, 1 to 8; a counter outside that range is set to 1.
    ''' </summary>
    Friend Function Poang_aktiv_tabell(ByRef aktiv As Byte) As Integer
        If aktiv < 1 Or aktiv > 8 Then aktiv = 1
        Return aktiv
    End Function

    ''' <summary>
    ''' Gives the table grid its 14 match rows.
    ''' </summary>
    Friend Sub Poang_fjorton_rader(ByVal grid As DataGridView)
        If grid.Rows.Count < 14 Then grid.Rows.Add(14 - grid.Rows.Count)
    End Sub

    ''' <summary>
    ''' Shows the eight table flags filter(filterbas + t) on Label62 (A) to Label55 (H), Gold when on;
    ''' the Form6 indicator is Gold while any is on.
    ''' </summary>
    Friend Sub Poang_tabellflaggor(ByVal panel As Form, ByVal filterbas As Integer, ByVal indikator As Button)
        Dim aktiv As Boolean = False
        For n As Integer = 1 To 8
            If filter(filterbas + n) = True Then
                aktiv = True
                panel.Controls("Label" & (63 - n)).BackColor = Color.Gold
            Else
                panel.Controls("Label" & (63 - n)).BackColor = Color.WhiteSmoke
            End If
        Next
        Poang_filterknapp_farg(indikator, aktiv)
    End Sub

    ''' <summary>
    ''' Voids an earlier reduction after a change on a point-table panel.
    ''' </summary>
    Friend Sub Poang_markera_ny_reducering()
        grundramsreduceringklar = False
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
        Form2.Stoppared()
    End Sub

    ''' <summary>
    ''' Works out the lowest and highest value the base frame allows with poang(match, sign) (per match,
    ''' over the signs grundram marks, or all three if it marks none), shows them in the label and draws
    ''' that range with the chosen min-max interval in gold, when both limits are numbers.
    ''' </summary>
    Friend Sub Poang_rita_mojliga(ByVal poang As Func(Of Integer, Integer, Double), ByVal min As Object, ByVal max As Object,
                                  ByVal etikett As Label, ByVal bildruta As PictureBox, ByVal typsnitt As Font)
        Dim lagst, hogst As Double
        For i As Integer = 1 To spelobjekt
            Dim radmin As Double = Double.MaxValue, radmax As Double = Double.MinValue
            Dim valda As Boolean = grundram(i, 1) Or grundram(i, 2) Or grundram(i, 3)
            For k As Integer = 1 To 3
                If grundram(i, k) = True Or valda = False Then
                    Dim p As Double = poang(i, k)
                    If p < radmin Then radmin = p
                    If p > radmax Then radmax = p
                End If
            Next
            lagst = lagst + radmin
            hogst = hogst + radmax
        Next
        etikett.Text = "Möjliga värden: " & lagst & " - " & hogst
        Dim bild As New Bitmap(Math.Max(1, bildruta.Width), Math.Max(1, bildruta.Height))
        Using g As Graphics = Graphics.FromImage(bild)
            g.Clear(Color.White)
            Dim bredd As Double = hogst - lagst
            If bredd <= 0 Then bredd = 1
            Dim skala As Double = (bild.Width - 20) / bredd
            g.FillRectangle(Brushes.LightGray, 10, 40, CSng(bredd * skala), 40)
            If IsNumeric(min) And IsNumeric(max) Then
                Dim fran As Double = Math.Max(lagst, CDbl(min))
                Dim till As Double = Math.Min(hogst, CDbl(max))
                If till >= fran Then g.FillRectangle(Brushes.Gold, CSng(10 + (fran - lagst) * skala), 40, CSng(Math.Max(1, (till - fran) * skala)), 40)
            End If
            g.DrawRectangle(Pens.Black, 10, 40, CSng(bredd * skala), 40)
            g.DrawString(CStr(lagst), typsnitt, Brushes.Black, 10, 85)
            g.DrawString(CStr(hogst), typsnitt, Brushes.Black, bild.Width - 40, 85)
        End Using
        bildruta.Image = bild
    End Sub

    ''' <summary>
    ''' Shows the rows of the matches spelobjekt has, with the signs the base frame marks in white
    ''' and the others in grey (column c is sign (c Mod 3) + 1).
    ''' </summary>
    Friend Sub Poang_vita_tabellen(ByVal grid As DataGridView)
        Poang_fjorton_rader(grid)
        For i As Integer = 1 To 14
            grid.Rows(i - 1).Visible = (i <= spelobjekt)
            For c As Integer = 0 To grid.ColumnCount - 1
                If grundram(i, (c Mod 3) + 1) = True Then
                    grid.Rows(i - 1).Cells(c).Style.BackColor = Color.White
                Else
                    grid.Rows(i - 1).Cells(c).Style.BackColor = Color.Gainsboro
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Button117 to Button124 choose table A to H: the chosen one turns Gold, the rest WhiteSmoke, and
    ''' the label names it. Returns the table's number.
    ''' </summary>
    Friend Function Poang_valj_tabell(ByVal panel As Form, ByVal knapp As Button, ByVal rubrik As Label) As Integer
        Dim t As Integer = CInt(Mid(knapp.Name, 7)) - 116
        For k As Integer = 117 To 124
            panel.Controls("Button" & k).BackColor = Color.WhiteSmoke
        Next
        knapp.BackColor = Color.Gold
        rubrik.Text = "Tabell " & Mid("ABCDEFGH", t, 1)
        Return t
    End Function

    ''' <summary>
    ''' Label62 (table A) to Label55 (table H): returns the table the clicked label stands for.
    ''' </summary>
    Friend Function Poang_tabell_for_etikett(ByVal etikett As Object) As Integer
        Return 63 - CInt(Mid(CType(etikett, Label).Name, 6))
    End Function

    ''' <summary>
    ''' Returns the conversion table (1 to 55) named namn, or 0 when there is none.
    ''' </summary>
    Friend Function Poang_konvertering(ByVal namn As String) As Integer
        For v As Integer = 1 To 55
            If tabell_text_konvertering(v) = namn And namn <> "" Then Return v
        Next
        Return 0
    End Function

    ''' <summary>
    ''' Draws the products of the active output system: every row the system covers gets the product of
    ''' its signs' values varden(match, sign), a match with no sign marked counts as a factor of 1. The
    ''' products are drawn sorted, on a log scale, with the filter's percentile limits
    ''' min_procent(system) and max_procent(system) as red lines. The labels show the lowest and highest
    ''' product and the number of rows.
    ''' </summary>
    Friend Sub Poang_rita_produktgraf(ByVal varden(,) As String, ByVal min_procent() As Single, ByVal max_procent() As Single,
                                      ByVal rubrik As Label, ByVal lagsta As Label, ByVal hogsta As Label, ByVal antal_rader As Label,
                                      ByVal bildruta As PictureBox)
        If aktivtutgangssystem < 1 Then Exit Sub
        rubrik.Text = "Utgångssystem " & aktivtutgangssystem

        Dim produkter As New List(Of Single)
        produkter.Add(1)
        For m = 1 To spelobjekt
            Dim nya As New List(Of Single)
            For k = 1 To 3
                If utgangssystem(aktivtutgangssystem, m, k) = True Then
                    Dim faktor As Single = 1
                    If IsNumeric(varden(m, k)) Then faktor = CSng(varden(m, k))
                    For Each p In produkter
                        nya.Add(p * faktor)
                    Next
                End If
            Next
            If nya.Count > 0 Then produkter = nya
        Next
        produkter.Sort()

        Dim antal As Integer = produkter.Count
        lagsta.Text = Format(produkter(0), "0.00")
        hogsta.Text = Format(produkter(antal - 1), "0.00")
        antal_rader.Text = antal

        Dim bild As New Bitmap(bildruta.Width, bildruta.Height)
        Dim g As Graphics = Graphics.FromImage(bild)
        g.Clear(Color.White)
        Dim bredd As Integer = bild.Width - 20
        Dim hojd As Integer = bild.Height - 20
        ' The y axis is log10 of the product, from the lowest to the highest value.
        Dim ymin As Double = Math.Log10(Math.Max(produkter(0), 0.0001))
        Dim ymax As Double = Math.Log10(Math.Max(produkter(antal - 1), 0.0001))
        If ymax <= ymin Then ymax = ymin + 1
        g.DrawLine(Pens.Black, 10, 10, 10, 10 + hojd)
        g.DrawLine(Pens.Black, 10, 10 + hojd, 10 + bredd, 10 + hojd)
        Dim forra As New Point(10, 10 + hojd)
        For x = 0 To bredd
            Dim i As Integer = Math.Min(antal - 1, CInt(Math.Floor(x / bredd * (antal - 1))))
            Dim y As Double = (Math.Log10(Math.Max(produkter(i), 0.0001)) - ymin) / (ymax - ymin)
            Dim punkt As New Point(10 + x, 10 + hojd - CInt(y * hojd))
            If x > 0 Then g.DrawLine(Pens.Blue, forra, punkt)
            forra = punkt
        Next
        ' The filter keeps the rows between its two percentiles.
        For Each procent In New Single() {min_procent(aktivtutgangssystem), max_procent(aktivtutgangssystem)}
            If procent > 0 Then
                Dim x As Integer = 10 + CInt(Math.Min(procent, 100) / 100 * bredd)
                g.DrawLine(Pens.Red, x, 10, x, 10 + hojd)
            End If
        Next
        g.Dispose()
        If bildruta.Image IsNot Nothing Then bildruta.Image.Dispose()
        bildruta.Image = bild
    End Sub

End Module
