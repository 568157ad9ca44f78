''' <summary>
''' Graph of the TTT products of the active output system (aktivtutgangssystem): every row the
''' system covers gets the product of its signs' TTT values, as LADDAFORM93 computes them for its
''' limits. The products are drawn sorted, on a log scale, with the filter's percentile limits
''' (produkt_min_Numeric_filtrering and produkt_max_Numeric_filtrering) as red lines. Label1 and
''' Label2 show the lowest and highest product and Label32 the number of rows.
''' </summary>
Public Class Form93

    Public Sub Ritagraf()
        Poang_rita_produktgraf(TTT, produkt_min_Numeric_filtrering, produkt_max_Numeric_filtrering, Label78, Label1, Label2, Label32, PictureBox1)
    End Sub

End Class
