''' <summary>
''' Historic results and payouts. Form3.laddaform80 places the form, adds the rows of its three
''' grids (DataGridView1 the draws, DataGridView3 the payouts, DataGridView4 the matches with the
''' match numbers in column 0) and reads the historic files into the statistik_* arrays.
''' </summary>
Public Class Form80

End Class
