''' <summary>
''' Coupon overview with the own-table values. Form3.Laddaform19 fills DataGridView1 (teams,
''' base-frame signs, SFT, TTT, odds, ranks and reduceradegentabell in columns 22-24), the team
''' grids DataGridView2 and DataGridView5 and the match-count headers of DataGridView3, then hides
''' the form; Form3.Laddaform6 hides RadioButton6 in the limited licence.
''' </summary>
Public Class Form19

End Class
