''' <summary>
''' Poäng SFT (Svenska folket tipsar) on the base frame. TextBox1 to TextBox42 show SFT(match, sign) row by row
''' (filled by Form3.Laddaform20 and the game-file loader); TextBox48 and TextBox49 hold the
''' point limits min_sft_poang and max_sft_poang, and filter(49) keeps the rows whose point sum lies within them.
''' PictureBox1 shows how the rows of the base frame spread over the point sums.
''' </summary>
Public Class Form20

    ''' <summary>
    ''' Number of base-frame rows for each point sum, as last computed by Ritagraf.
    ''' </summary>
    Private fordelning(0) As Double

    ''' <summary>
    ''' Reads the two limits and switches the filter on. Text that is not a number leaves
    ''' everything as it was.
    ''' </summary>
    Public Sub check_sft_poang()
        If Not IsNumeric(TextBox48.Text) Or Not IsNumeric(TextBox49.Text) Then Exit Sub
        min_sft_poang = CInt(Val(TextBox48.Text))
        max_sft_poang = CInt(Val(TextBox49.Text))
        filter(49) = True
        check_knappar_farg()
        Ritagraf()
    End Sub

    ''' <summary>
    ''' Form6.Button38 is Gold while filter(49) is on; every change marks the reduction stale.
    ''' </summary>
    Sub check_knappar_farg()
        Poang_filterknapp_farg(Form6.Button38, filter(49))
        Form2.Stoppared()
    End Sub

    ''' <summary>
    ''' Matches above spelobjekt do not exist and their rows are hidden.
    ''' </summary>
    Public Sub skapaantalspelobjekt()
        Poang_visa_spelobjekt(Me)
    End Sub

    ''' <summary>
    ''' Works out how the base-frame rows spread over the point sums and sets the FT graph values of Module1.
    ''' </summary>
    Public Sub Ritagraf()
        Poang_rita_fordelning(SFT, fordelning, min_graf_FT, max_graf_FT, px_graf_FT, xtalet_graf_FT, ytalet_graf_FT,
                              xstegvarde_graf_FT, ystegvarde_graf_ft, PictureBox1, Label21, Label22)
    End Sub

    ''' <summary>
    ''' One bar per point sum; sums inside the limits are Gold while the filter is on.
    ''' </summary>
    Private Sub PictureBox1_Paint(sender As Object, e As PaintEventArgs) Handles PictureBox1.Paint
        Poang_rita_staplar(e.Graphics, PictureBox1, Font, fordelning, min_graf_FT, max_graf_FT, xtalet_graf_FT,
                           xstegvarde_graf_FT, ystegvarde_graf_ft, filter(49), min_sft_poang, max_sft_poang)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        check_sft_poang()
    End Sub

    ''' <summary>
    ''' Switches the filter off and empties the limits.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        filter(49) = False
        TextBox48.Text = ""
        TextBox49.Text = ""
        check_knappar_farg()
        Ritagraf()
    End Sub

    ''' <summary>
    ''' Only digits are typed into the limits; Enter applies them.
    ''' </summary>
    Private Sub Grans_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox48.KeyPress, TextBox49.KeyPress
        If Poang_gransruta_tangent(e) Then check_sft_poang()
    End Sub

    ''' <summary>
    ''' The graph follows the SFT values: Laddaform20 fills them at the start and with each coupon,
    ''' so the graph values of Module1 are set before a coupon is fetched.
    ''' </summary>
    Private Sub Varde_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged, TextBox2.TextChanged, TextBox3.TextChanged, TextBox4.TextChanged, TextBox5.TextChanged, TextBox6.TextChanged, TextBox7.TextChanged, TextBox8.TextChanged, TextBox9.TextChanged, TextBox10.TextChanged, TextBox11.TextChanged, TextBox12.TextChanged, TextBox13.TextChanged, TextBox14.TextChanged, TextBox15.TextChanged, TextBox16.TextChanged, TextBox17.TextChanged, TextBox18.TextChanged, TextBox19.TextChanged, TextBox20.TextChanged, TextBox21.TextChanged, TextBox22.TextChanged, TextBox23.TextChanged, TextBox24.TextChanged, TextBox25.TextChanged, TextBox26.TextChanged, TextBox27.TextChanged, TextBox28.TextChanged, TextBox29.TextChanged, TextBox30.TextChanged, TextBox31.TextChanged, TextBox32.TextChanged, TextBox33.TextChanged, TextBox34.TextChanged, TextBox35.TextChanged, TextBox36.TextChanged, TextBox37.TextChanged, TextBox38.TextChanged, TextBox39.TextChanged, TextBox40.TextChanged, TextBox41.TextChanged, TextBox42.TextChanged
        Ritagraf()
    End Sub
End Class
