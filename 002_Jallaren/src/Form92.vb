''' <summary>
''' Graph of the Odds products of the active output system (aktivtutgangssystem): every row the
''' system covers gets the product of its signs' Odds values, as LADDAFORM92 computes them for its
''' limits. The products are drawn sorted, on a log scale, with the filter's percentile limits
''' (produkt_min_Numeric_filtrering_odds and produkt_max_Numeric_filtrering_odds) as red lines.
''' Label1 and Label2 show the lowest and highest product and Label3 the number of rows.
''' </summary>
Public Class Form92

    Public Sub Ritagraf()
        If aktivtutgangssystem < 1 Then Exit Sub
        Label78.Text = "Utgångssystem " & aktivtutgangssystem

        ' One product per covered row: a match with no sign marked counts as a factor of 1.
        Dim produkter As New List(Of Single)
        produkter.Add(1)
        For m = 1 To spelobjekt
            Dim nya As New List(Of Single)
            For k = 1 To 3
                If utgangssystem(aktivtutgangssystem, m, k) = True Then
                    Dim faktor As Single = 1
                    If IsNumeric(Odds(m, k)) Then faktor = CSng(Odds(m, k))
                    For Each p In produkter
                        nya.Add(p * faktor)
                    Next
                End If
            Next
            If nya.Count > 0 Then produkter = nya
        Next
        produkter.Sort()

        Dim antal As Integer = produkter.Count
        Label1.Text = Format(produkter(0), "0.00")
        Label2.Text = Format(produkter(antal - 1), "0.00")
        Label3.Text = antal

        Dim bild As New Bitmap(PictureBox1.Width, PictureBox1.Height)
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
        For Each procent In New Single() {produkt_min_Numeric_filtrering_odds(aktivtutgangssystem), produkt_max_Numeric_filtrering_odds(aktivtutgangssystem)}
            If procent > 0 Then
                Dim x As Integer = 10 + CInt(Math.Min(procent, 100) / 100 * bredd)
                g.DrawLine(Pens.Red, x, 10, x, 10 + hojd)
            End If
        Next
        g.Dispose()
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
        PictureBox1.Image = bild
    End Sub

End Class
