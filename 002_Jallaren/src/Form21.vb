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
        Poang_filterknapp_farg(Form6.Button34, filter(50))
        Form2.Stoppared()
    End Sub

    ''' <summary>
    ''' Matches above spelobjekt do not exist and their rows are hidden.
    ''' </summary>
    Public Sub skapaantalspelobjekt()
        Poang_visa_spelobjekt(Me)
    End Sub

    ''' <summary>
    ''' Works out how the base-frame rows spread over the point sums and sets the fat_ graph values of Module1.
    ''' </summary>
    Public Sub Ritagraf()
        Poang_rita_fordelning(FAT, fordelning, fat_min_graf_FT, fat_max_graf_FT, fat_px_graf_FT, fat_xtalet_graf_FT, fat_ytalet_graf_FT,
                              fat_xstegvarde_graf_FT, fat_ystegvarde_graf_ft, PictureBox1, Label21, Label22)
    End Sub

    ''' <summary>
    ''' One bar per point sum; sums inside the limits are Gold while the filter is on.
    ''' </summary>
    Private Sub PictureBox1_Paint(sender As Object, e As PaintEventArgs) Handles PictureBox1.Paint
        Poang_rita_staplar(e.Graphics, PictureBox1, Font, fordelning, fat_min_graf_FT, fat_max_graf_FT, fat_xtalet_graf_FT,
                           fat_xstegvarde_graf_FT, fat_ystegvarde_graf_ft, filter(50), fat_min_fat_poang, fat_max_fat_poang)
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
        If Poang_gransruta_tangent(e) Then check_fat_poang()
    End Sub
End Class
