''' <summary>
''' Form77 "Produktdifferens grundram": eight tables A-H for the base frame. Each table divides the
''' product of a numerator table (ComboBox1) by the product of a denominator table (ComboBox2) along
''' a row; Form17.Filtrera_produktdifferens_grundram_a-h keep a row when 100 times that ratio lies
''' between etabell_min_sft_produkt_grundrgam and etabell_max_sft_produkt_grundrgam (TextBox48 and
''' TextBox49). Table N is active while filter(122 + N) is True. The values come from the
''' conversion tables (egentabell_konvertering) into etabell_produkt_aktivtabell(match, sign,
''' table, 1 = numerator / 2 = denominator); antal_produkt_aktiv_tabell_grundram is the table shown.
''' </summary>
Public Class Form77

    Private Function Aktiv_tabell() As Integer
        If antal_produkt_aktiv_tabell_grundram < 1 Or antal_produkt_aktiv_tabell_grundram > 8 Then antal_produkt_aktiv_tabell_grundram = 1
        Return antal_produkt_aktiv_tabell_grundram
    End Function

    ''' <summary>
    ''' Gives the table grid one row per match of the coupon.
    ''' </summary>
    Public Sub skapaantalspelobjekt()
        DataGridView1.Rows.Clear()
        For m As Integer = 1 To spelobjekt
            DataGridView1.Rows.Add(m)
        Next
    End Sub

    ''' <summary>
    ''' Stores the two table names shown in ComboBox1/2 for the active table, then fills
    ''' etabell_produkt_aktivtabell for every table A-H from its stored names. A name that is not a
    ''' conversion table gives the neutral value 1.
    ''' </summary>
    Public Sub check_tabell_visa()
        Dim aktiv As Integer = Aktiv_tabell()
        textbox_produkt_grundram(aktiv, 1) = ComboBox1.Text
        textbox_produkt_grundram(aktiv, 2) = ComboBox2.Text
        For t As Integer = 1 To 8
            For del As Integer = 1 To 2
                Dim konv As Integer = -1
                If textbox_produkt_grundram(t, del) <> "" Then konv = Array.IndexOf(tabell_text_konvertering, textbox_produkt_grundram(t, del))
                For m As Integer = 1 To 14
                    For k As Integer = 1 To 3
                        If konv > 0 Then
                            etabell_produkt_aktivtabell(m, k, t, del) = egentabell_konvertering(m, k, konv)
                        Else
                            etabell_produkt_aktivtabell(m, k, t, del) = 1
                        End If
                    Next
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' Shows the active table in the white grid: numerator values in columns 1-3, denominator
    ''' values in columns 4-6.
    ''' </summary>
    Public Sub visa_vita_tabellen()
        Dim aktiv As Integer = Aktiv_tabell()
        If DataGridView1.Rows.Count <> spelobjekt Then skapaantalspelobjekt()
        For m As Integer = 1 To spelobjekt
            For del As Integer = 1 To 2
                For k As Integer = 1 To 3
                    DataGridView1.Rows(m - 1).Cells((del - 1) * 3 + k).Value = etabell_produkt_aktivtabell(m, k, aktiv, del)
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' Colours the table buttons: the shown table Gold, other active tables Lime, the rest White.
    ''' Button125 tells whether the shown table is active, and Form6.Button30 is Gold while any
    ''' table is.
    ''' </summary>
    Public Sub Check_knappar_farg()
        Dim aktiv As Integer = Aktiv_tabell()
        Dim nagon As Boolean
        Dim knappar() As Button = {Button117, Button118, Button119, Button120, Button121, Button122, Button123, Button124}
        For t As Integer = 1 To 8
            If filter(122 + t) Then
                knappar(t - 1).BackColor = Color.Lime
                nagon = True
            Else
                knappar(t - 1).BackColor = Color.White
            End If
        Next
        knappar(aktiv - 1).BackColor = Color.Gold
        If filter(122 + aktiv) Then
            Button125.Text = "Tabellen är aktiv"
            Button125.BackColor = Color.Lime
        Else
            Button125.Text = "Aktivera tabellen"
            Button125.BackColor = Color.White
        End If
        If nagon Then Form6.Button30.BackColor = Color.Gold Else Form6.Button30.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Draws the active table as bars (one group per match: the ratio numerator / denominator for
    ''' sign 1, X and 2) and sets the graph globals: min_graf_FT and max_graf_FT are the lowest and
    ''' highest 100 × product a row through the base frame can reach, xtalet/ytalet the number of
    ''' matches and the highest single ratio, px/xstegvarde/ystegvarde the picture width and the
    ''' pixels per match and per ratio unit.
    ''' </summary>
    Public Sub Ritagraf()
        Dim aktiv As Integer = Aktiv_tabell()
        Dim minprodukt As Double = 1
        Dim maxprodukt As Double = 1
        Dim hogsta As Double = 0
        Dim kvot(14, 3) As Double
        For m As Integer = 1 To spelobjekt
            Dim lag As Double = Double.MaxValue
            Dim hog As Double = Double.MinValue
            Dim iram As Boolean = grundram(m, 1) Or grundram(m, 2) Or grundram(m, 3)
            For k As Integer = 1 To 3
                If etabell_produkt_aktivtabell(m, k, aktiv, 2) = 0 Then Continue For
                kvot(m, k) = etabell_produkt_aktivtabell(m, k, aktiv, 1) / etabell_produkt_aktivtabell(m, k, aktiv, 2)
                If kvot(m, k) > hogsta Then hogsta = kvot(m, k)
                If iram And Not grundram(m, k) Then Continue For
                If kvot(m, k) < lag Then lag = kvot(m, k)
                If kvot(m, k) > hog Then hog = kvot(m, k)
            Next
            If lag <= hog Then
                minprodukt = minprodukt * lag
                maxprodukt = maxprodukt * hog
            End If
        Next
        min_graf_FT = CSng(minprodukt * 100)
        max_graf_FT = CSng(maxprodukt * 100)
        px_graf_FT = PictureBox1.Width
        xtalet_graf_FT = spelobjekt
        ytalet_graf_FT = CSng(hogsta)
        xstegvarde_graf_FT = CSng(PictureBox1.Width / Math.Max(1, spelobjekt))
        If hogsta > 0 Then ystegvarde_graf_ft = CSng((PictureBox1.Height - 20) / hogsta) Else ystegvarde_graf_ft = 0
        Label38.Text = "Möjligt: " & Format(min_graf_FT, "0.00") & " - " & Format(max_graf_FT, "0.00")

        Dim bild As New Bitmap(Math.Max(1, PictureBox1.Width), Math.Max(1, PictureBox1.Height))
        Using g As Graphics = Graphics.FromImage(bild)
            g.Clear(Color.White)
            Dim farger() As Brush = {Brushes.Black, Brushes.SteelBlue, Brushes.Orange, Brushes.SeaGreen}
            Dim bredd As Single = xstegvarde_graf_FT / 4
            For m As Integer = 1 To spelobjekt
                For k As Integer = 1 To 3
                    Dim hojd As Single = CSng(kvot(m, k) * ystegvarde_graf_ft)
                    g.FillRectangle(farger(k), (m - 1) * xstegvarde_graf_FT + (k - 1) * bredd + bredd / 2, PictureBox1.Height - 10 - hojd, bredd, hojd)
                Next
            Next
        End Using
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
        PictureBox1.Image = bild
    End Sub

    ''' <summary>
    ''' Button117-124 show table A-H: its names, limits, values and graph.
    ''' </summary>
    Private Sub Tabell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button117.Click, Button118.Click, Button119.Click, Button120.Click, Button121.Click, Button122.Click, Button123.Click, Button124.Click
        antal_produkt_aktiv_tabell_grundram = CByte(CInt(Mid(CType(sender, Button).Name, 7)) - 116)
        Dim aktiv As Integer = Aktiv_tabell()
        ComboBox1.Text = textbox_produkt_grundram(aktiv, 1)
        ComboBox2.Text = textbox_produkt_grundram(aktiv, 2)
        TextBox49.Text = etabell_max_sft_produkt_grundrgam(aktiv)
        TextBox48.Text = etabell_min_sft_produkt_grundrgam(aktiv)
        Label35.Text = "Tabell " & Mid("ABCDEFGH", aktiv, 1)
        visa_vita_tabellen()
        Check_knappar_farg()
        Ritagraf()
    End Sub

    ''' <summary>
    ''' Choosing a numerator or denominator table (by the user) refills the values.
    ''' </summary>
    Private Sub ComboBox_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectionChangeCommitted, ComboBox2.SelectionChangeCommitted
        CType(sender, ComboBox).Text = CStr(CType(sender, ComboBox).SelectedItem)
        check_tabell_visa()
        visa_vita_tabellen()
        Ritagraf()
        If filter(122 + Aktiv_tabell()) Then Form2.Stoppared()
    End Sub

    ''' <summary>
    ''' Button125 switches the shown table on or off (filter(122 + table)).
    ''' </summary>
    Private Sub Button125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button125.Click
        filter(122 + Aktiv_tabell()) = Not filter(122 + Aktiv_tabell())
        Check_knappar_farg()
        Form2.Stoppared()
    End Sub

    Private Sub TextBox48_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox48.TextChanged
        Dim varde As Single = CSng(Val(TextBox48.Text))
        If etabell_min_sft_produkt_grundrgam(Aktiv_tabell()) = varde Then Exit Sub
        etabell_min_sft_produkt_grundrgam(Aktiv_tabell()) = varde
        If filter(122 + Aktiv_tabell()) Then Form2.Stoppared()
    End Sub

    Private Sub TextBox49_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox49.TextChanged
        Dim varde As Single = CSng(Val(TextBox49.Text))
        If etabell_max_sft_produkt_grundrgam(Aktiv_tabell()) = varde Then Exit Sub
        etabell_max_sft_produkt_grundrgam(Aktiv_tabell()) = varde
        If filter(122 + Aktiv_tabell()) Then Form2.Stoppared()
    End Sub
End Class
