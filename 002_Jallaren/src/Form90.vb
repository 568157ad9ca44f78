''' <summary>
''' Sign distribution after each filtering stage, one row per match: home and away team (columns
''' 0-1), whole-number share of 1, X and 2 among the remaining rows (2-4) and the raw counts (6-8).
''' Form17 fills DataGridView2 and Label2 after the base frame (Grundramsstart) and DataGridView1 and
''' Label1 after the starting frame (Utgangsstart); Form3.Laddaform19 and Form17's stage buttons
''' write the team names into all six grids.
''' </summary>
Public Class Form90

End Class
