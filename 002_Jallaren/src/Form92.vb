''' <summary>
''' Graph of the Odds products of the active output system (aktivtutgangssystem): every row the
''' system covers gets the product of its signs' Odds values, as LADDAFORM92 computes them for its
''' limits. The products are drawn sorted, on a log scale, with the filter's percentile limits
''' (produkt_min_Numeric_filtrering_odds and produkt_max_Numeric_filtrering_odds) as red lines.
''' Label1 and Label2 show the lowest and highest product and Label3 the number of rows.
''' </summary>
Public Class Form92

    Public Sub Ritagraf()
        Poang_rita_produktgraf(Odds, produkt_min_Numeric_filtrering_odds, produkt_max_Numeric_filtrering_odds, Label78, Label1, Label2, Label3, PictureBox1)
    End Sub

End Class
