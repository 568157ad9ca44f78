''' <summary>
''' Coupon overview. Form3.LADDAFORM94 sets the column counts and fills the four grids from the
''' match arrays (teams, SFT, TTT, Odds, ranks and drawn matches).
''' </summary>
Public Class Form94

End Class
