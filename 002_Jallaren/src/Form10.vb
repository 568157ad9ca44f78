''' <summary>
''' Lets the user toggle allowed values 0 to 14 in four rows of buttons, each row backed by its own
''' shared Boolean array: antalettor_lucka_grundram, antalkryss_lucka_grundram,
''' antaltvaor_lucka_grundram and antal_ekt_lucka_grundram. A click flips one array entry, paints
''' its button Gold (chosen) or White, and calls that row's check routine. The check routine sets
''' the row's flag in filter (7, 8, 9 or 23) to True when any entry in the row is chosen. Every
''' check routine ends in check_knappar_farg, which paints Form6.Button3 from the four flags, clears
''' the two reduction-done flags and calls Form2.Stoppared, so any change voids an earlier
''' reduction. The picture boxes clear one row or all rows through the same routines, and
''' skapaantalspelobjekt hides the buttons for values above what spelobjekt allows.
''' </summary>
Public Class Form10

    ''' <summary>
    ''' Places the borderless form at a fixed screen position; InitializeComponent sets
    ''' StartPosition to Manual, so these Top and Left values are used as given when the form is
    ''' shown.
    ''' </summary>
    Private Sub Form10_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Top = 347
        Me.Left = 140
    End Sub

    ''' <summary>
    ''' Shows only the buttons whose value can occur for the current spelobjekt. Every button in all
    ''' four rows is first made visible, then each If below hides the four buttons of one value (one
    ''' per row) when spelobjekt is below that value. The Ifs are independent, so a smaller
    ''' spelobjekt trips more of them: with spelobjekt = 8 the tests for 14 down to 9 all pass,
    ''' values 9 to 14 are hidden, and 0 to 8 stay visible.
    ''' </summary>
    Sub skapaantalspelobjekt()

        ' All rows are reset to visible first, so a later call with a larger spelobjekt brings
        ' back buttons that an earlier call hid.
        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = True
        Button4.Visible = True
        Button5.Visible = True
        Button6.Visible = True
        Button7.Visible = True
        Button8.Visible = True
        Button9.Visible = True
        Button10.Visible = True
        Button11.Visible = True
        Button12.Visible = True
        Button13.Visible = True
        Button14.Visible = True
        ' Button15 and its counterparts Button16, Button31 and Button46 (value 14) start hidden in
        ' InitializeComponent, so they appear only after this method runs with spelobjekt of 14 or
        ' more.
        Button15.Visible = True

        ' The second row, for draws, runs in reverse: Button16 is value 14 and Button30 is value
        ' 0.
        Button16.Visible = True
        Button17.Visible = True
        Button18.Visible = True
        Button19.Visible = True
        Button20.Visible = True
        Button21.Visible = True
        Button22.Visible = True
        Button23.Visible = True
        Button24.Visible = True
        Button25.Visible = True
        Button26.Visible = True
        Button27.Visible = True
        Button28.Visible = True
        Button29.Visible = True
        Button30.Visible = True

        ' The third row, for away wins, also runs in reverse: Button31 is value 14 and Button45 is
        ' value 0.
        Button31.Visible = True
        Button32.Visible = True
        Button33.Visible = True
        Button34.Visible = True
        Button35.Visible = True
        Button36.Visible = True
        Button37.Visible = True
        Button38.Visible = True
        Button39.Visible = True
        Button40.Visible = True
        Button41.Visible = True
        Button42.Visible = True
        Button43.Visible = True
        Button44.Visible = True
        Button45.Visible = True

        ' The fourth row covers all three signs together: Button46 is value 14 and Button60 is
        ' value 0.
        Button46.Visible = True
        Button47.Visible = True
        Button48.Visible = True
        Button49.Visible = True
        Button50.Visible = True
        Button51.Visible = True
        Button52.Visible = True
        Button53.Visible = True
        Button54.Visible = True
        Button55.Visible = True
        Button56.Visible = True
        Button57.Visible = True
        Button58.Visible = True
        Button59.Visible = True
        Button60.Visible = True

        ' Each block hides the value-N button in all four rows when spelobjekt is below N. Hiding
        ' a button leaves its array entry untouched, so a value chosen before it was hidden still
        ' counts in the matching check routine.
        If spelobjekt < 14 Then
            Button15.Visible = False
            Button16.Visible = False
            Button31.Visible = False
            Button46.Visible = False
        End If
        ' Worked case: the value-13 buttons stay visible only for spelobjekt of 13 or more, so
        ' spelobjekt = 12 hides both these and the value-14 buttons.
        If spelobjekt < 13 Then
            Button14.Visible = False
            Button17.Visible = False
            Button32.Visible = False
            Button47.Visible = False
        End If
        If spelobjekt < 12 Then
            Button13.Visible = False
            Button18.Visible = False
            Button33.Visible = False
            Button48.Visible = False
        End If
        If spelobjekt < 11 Then
            Button12.Visible = False
            Button19.Visible = False
            Button34.Visible = False
            Button49.Visible = False
        End If
        If spelobjekt < 10 Then
            Button11.Visible = False
            Button20.Visible = False
            Button35.Visible = False
            Button50.Visible = False
        End If
        If spelobjekt < 9 Then
            Button10.Visible = False
            Button21.Visible = False
            Button36.Visible = False
            Button51.Visible = False
        End If
        If spelobjekt < 8 Then
            Button9.Visible = False
            Button22.Visible = False
            Button37.Visible = False
            Button52.Visible = False
        End If
        ' Value 7 is the lowest value ever hidden, so the buttons for 0 to 6 stay visible whatever
        ' spelobjekt is; for example, spelobjekt = 5 still shows 0 to 6.
        If spelobjekt < 7 Then
            Button8.Visible = False
            Button23.Visible = False
            Button38.Visible = False
            Button53.Visible = False
        End If
    End Sub

#Region "SUBS"

    ''' <summary>
    ''' Recomputes the home-win flag filter(7) from antalettor_lucka_grundram. The flag is cleared,
    ''' then set if any of the 15 entries is True, so it means that at least one value is chosen in
    ''' this row. Example: only entry 3 chosen gives True, and all entries cleared gives False.
    ''' </summary>
    Sub check_antal_ettor_lucka_grundram()
        ' Clearing first makes the result depend only on the array and not on the flag's previous
        ' value; without it, un-choosing the last value would leave the filter on.
        filter(7) = False
        ' Scans all 15 entries, including those whose buttons skapaantalspelobjekt has hidden.
        For i = 0 To 14
            If antalettor_lucka_grundram(i) = True Then
                filter(7) = True
            End If
        Next
        ' Always ends by refreshing the menu button and cancelling any finished or running
        ' reduction, even when the flag did not change.
        check_knappar_farg()
    End Sub

    ''' <summary>
    ''' Uses the same scheme for the draw row: filter(8) becomes True when any entry of
    ''' antalkryss_lucka_grundram is chosen.
    ''' </summary>
    Sub check_antal_kryss_lucka_grundram()
        filter(8) = False
        For i = 0 To 14
            If antalkryss_lucka_grundram(i) = True Then
                filter(8) = True
            End If
        Next
        check_knappar_farg()
    End Sub

    ''' <summary>
    ''' Uses the same scheme for the away-win row, driving filter(9) from antaltvaor_lucka_grundram.
    ''' </summary>
    Sub check_antal_tvaor_lucka_grundram()
        filter(9) = False
        For i = 0 To 14
            If antaltvaor_lucka_grundram(i) = True Then
                filter(9) = True
            End If
        Next
        check_knappar_farg()
    End Sub

    ''' <summary>
    ''' Uses the same scheme for the all-signs row; its flag sits at filter(23), not next to 7 to 9,
    ''' and check_knappar_farg reads it from there.
    ''' </summary>
    Sub check_antal_ekt_lucka_grundram()
        filter(23) = False
        For i = 0 To 14
            If antal_ekt_lucka_grundram(i) = True Then
                filter(23) = True
            End If
        Next
        check_knappar_farg()
    End Sub

#End Region

#Region "BUTTONS"

    ''' <summary>
    ''' Toggle handler for value 0 in the home-win row. Every row handler follows the same order:
    ''' flip one array entry, paint the button Gold when chosen or White when not, then rerun the
    ''' row's check routine. The button colour is the only on-screen sign of the entry, so the two
    ''' must change together.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The array entry, not the button colour, decides which branch runs, so a second click on
        ' the same button always undoes the first.
        If antalettor_lucka_grundram(0) = False Then
            antalettor_lucka_grundram(0) = True
            Button1.BackColor = Color.Gold
        Else
            antalettor_lucka_grundram(0) = False
            Button1.BackColor = Color.White
        End If
        ' Runs after the toggle, so the flag is computed from the new state.
        check_antal_ettor_lucka_grundram()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If antalettor_lucka_grundram(1) = False Then
            antalettor_lucka_grundram(1) = True
            Button2.BackColor = Color.Gold
        Else
            antalettor_lucka_grundram(1) = False
            Button2.BackColor = Color.White
        End If
        check_antal_ettor_lucka_grundram()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If antalettor_lucka_grundram(2) = False Then
            antalettor_lucka_grundram(2) = True
            Button3.BackColor = Color.Gold
        Else
            antalettor_lucka_grundram(2) = False
            Button3.BackColor = Color.White
        End If
        check_antal_ettor_lucka_grundram()
    End Sub

    ''' <summary>
    ''' The home-win row is the only row whose button numbers rise with the value, Button1 to
    ''' Button15 for 0 to 14, so the index is the button number minus one; Button4 writes index 3.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If antalettor_lucka_grundram(3) = False Then
            antalettor_lucka_grundram(3) = True
            Button4.BackColor = Color.Gold
        Else
            antalettor_lucka_grundram(3) = False
            Button4.BackColor = Color.White
        End If
        check_antal_ettor_lucka_grundram()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If antalettor_lucka_grundram(4) = False Then
            antalettor_lucka_grundram(4) = True
            Button5.BackColor = Color.Gold
        Else
            antalettor_lucka_grundram(4) = False
            Button5.BackColor = Color.White
        End If
        check_antal_ettor_lucka_grundram()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If antalettor_lucka_grundram(5) = False Then
            antalettor_lucka_grundram(5) = True
            Button6.BackColor = Color.Gold
        Else
            antalettor_lucka_grundram(5) = False
            Button6.BackColor = Color.White
        End If
        check_antal_ettor_lucka_grundram()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If antalettor_lucka_grundram(6) = False Then
            antalettor_lucka_grundram(6) = True
            Button7.BackColor = Color.Gold
        Else
            antalettor_lucka_grundram(6) = False
            Button7.BackColor = Color.White
        End If
        check_antal_ettor_lucka_grundram()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If antalettor_lucka_grundram(7) = False Then
            antalettor_lucka_grundram(7) = True
            Button8.BackColor = Color.Gold
        Else
            antalettor_lucka_grundram(7) = False
            Button8.BackColor = Color.White
        End If
        check_antal_ettor_lucka_grundram()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If antalettor_lucka_grundram(8) = False Then
            antalettor_lucka_grundram(8) = True
            Button9.BackColor = Color.Gold
        Else
            antalettor_lucka_grundram(8) = False
            Button9.BackColor = Color.White
        End If
        check_antal_ettor_lucka_grundram()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If antalettor_lucka_grundram(9) = False Then
            antalettor_lucka_grundram(9) = True
            Button10.BackColor = Color.Gold
        Else
            antalettor_lucka_grundram(9) = False
            Button10.BackColor = Color.White
        End If
        check_antal_ettor_lucka_grundram()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If antalettor_lucka_grundram(10) = False Then
            antalettor_lucka_grundram(10) = True
            Button11.BackColor = Color.Gold
        Else
            antalettor_lucka_grundram(10) = False
            Button11.BackColor = Color.White
        End If
        check_antal_ettor_lucka_grundram()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If antalettor_lucka_grundram(11) = False Then
            antalettor_lucka_grundram(11) = True
            Button12.BackColor = Color.Gold
        Else
            antalettor_lucka_grundram(11) = False
            Button12.BackColor = Color.White
        End If
        check_antal_ettor_lucka_grundram()
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        If antalettor_lucka_grundram(12) = False Then
            antalettor_lucka_grundram(12) = True
            Button13.BackColor = Color.Gold
        Else
            antalettor_lucka_grundram(12) = False
            Button13.BackColor = Color.White
        End If
        check_antal_ettor_lucka_grundram()
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        If antalettor_lucka_grundram(13) = False Then
            antalettor_lucka_grundram(13) = True
            Button14.BackColor = Color.Gold
        Else
            antalettor_lucka_grundram(13) = False
            Button14.BackColor = Color.White
        End If
        check_antal_ettor_lucka_grundram()
    End Sub

    ''' <summary>
    ''' Button15 writes index 14, the last slot of the 0-to-14 array; its button is visible only
    ''' when spelobjekt is 14 or more.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        If antalettor_lucka_grundram(14) = False Then
            antalettor_lucka_grundram(14) = True
            Button15.BackColor = Color.Gold
        Else
            antalettor_lucka_grundram(14) = False
            Button15.BackColor = Color.White
        End If
        check_antal_ettor_lucka_grundram()
    End Sub

    ''' <summary>
    ''' First handler of the draw row. The buttons in this row are numbered backwards, so Button30
    ''' writes index 0 of antalkryss_lucka_grundram; when editing, match the index to the button's
    ''' Text and not to its name.
    ''' </summary>
    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        If antalkryss_lucka_grundram(0) = False Then
            antalkryss_lucka_grundram(0) = True
            Button30.BackColor = Color.Gold
        Else
            antalkryss_lucka_grundram(0) = False
            Button30.BackColor = Color.White
        End If
        check_antal_kryss_lucka_grundram()
    End Sub

    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        If antalkryss_lucka_grundram(1) = False Then
            antalkryss_lucka_grundram(1) = True
            Button29.BackColor = Color.Gold
        Else
            antalkryss_lucka_grundram(1) = False
            Button29.BackColor = Color.White
        End If
        check_antal_kryss_lucka_grundram()
    End Sub

    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        If antalkryss_lucka_grundram(2) = False Then
            antalkryss_lucka_grundram(2) = True
            Button28.BackColor = Color.Gold
        Else
            antalkryss_lucka_grundram(2) = False
            Button28.BackColor = Color.White
        End If
        check_antal_kryss_lucka_grundram()
    End Sub

    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        If antalkryss_lucka_grundram(3) = False Then
            antalkryss_lucka_grundram(3) = True
            Button27.BackColor = Color.Gold
        Else
            antalkryss_lucka_grundram(3) = False
            Button27.BackColor = Color.White
        End If
        check_antal_kryss_lucka_grundram()
    End Sub

    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        If antalkryss_lucka_grundram(4) = False Then
            antalkryss_lucka_grundram(4) = True
            Button26.BackColor = Color.Gold
        Else
            antalkryss_lucka_grundram(4) = False
            Button26.BackColor = Color.White
        End If
        check_antal_kryss_lucka_grundram()
    End Sub

    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        If antalkryss_lucka_grundram(5) = False Then
            antalkryss_lucka_grundram(5) = True
            Button25.BackColor = Color.Gold
        Else
            antalkryss_lucka_grundram(5) = False
            Button25.BackColor = Color.White
        End If
        check_antal_kryss_lucka_grundram()
    End Sub

    ''' <summary>
    ''' Button24 is value 6, index 6; in this row the index is 30 minus the button number, e.g.
    ''' Button16 gives 14.
    ''' </summary>
    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        If antalkryss_lucka_grundram(6) = False Then
            antalkryss_lucka_grundram(6) = True
            Button24.BackColor = Color.Gold
        Else
            antalkryss_lucka_grundram(6) = False
            Button24.BackColor = Color.White
        End If
        check_antal_kryss_lucka_grundram()
    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        If antalkryss_lucka_grundram(7) = False Then
            antalkryss_lucka_grundram(7) = True
            Button23.BackColor = Color.Gold
        Else
            antalkryss_lucka_grundram(7) = False
            Button23.BackColor = Color.White
        End If
        check_antal_kryss_lucka_grundram()
    End Sub

    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        If antalkryss_lucka_grundram(8) = False Then
            antalkryss_lucka_grundram(8) = True
            Button22.BackColor = Color.Gold
        Else
            antalkryss_lucka_grundram(8) = False
            Button22.BackColor = Color.White
        End If
        check_antal_kryss_lucka_grundram()
    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        If antalkryss_lucka_grundram(9) = False Then
            antalkryss_lucka_grundram(9) = True
            Button21.BackColor = Color.Gold
        Else
            antalkryss_lucka_grundram(9) = False
            Button21.BackColor = Color.White
        End If
        check_antal_kryss_lucka_grundram()
    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        If antalkryss_lucka_grundram(10) = False Then
            antalkryss_lucka_grundram(10) = True
            Button20.BackColor = Color.Gold
        Else
            antalkryss_lucka_grundram(10) = False
            Button20.BackColor = Color.White
        End If
        check_antal_kryss_lucka_grundram()
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        If antalkryss_lucka_grundram(11) = False Then
            antalkryss_lucka_grundram(11) = True
            Button19.BackColor = Color.Gold
        Else
            antalkryss_lucka_grundram(11) = False
            Button19.BackColor = Color.White
        End If
        check_antal_kryss_lucka_grundram()
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        If antalkryss_lucka_grundram(12) = False Then
            antalkryss_lucka_grundram(12) = True
            Button18.BackColor = Color.Gold
        Else
            antalkryss_lucka_grundram(12) = False
            Button18.BackColor = Color.White
        End If
        check_antal_kryss_lucka_grundram()
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        If antalkryss_lucka_grundram(13) = False Then
            antalkryss_lucka_grundram(13) = True
            Button17.BackColor = Color.Gold
        Else
            antalkryss_lucka_grundram(13) = False
            Button17.BackColor = Color.White
        End If
        check_antal_kryss_lucka_grundram()
    End Sub

    ''' <summary>
    ''' Button16 writes index 14 and starts hidden in InitializeComponent like the other value-14
    ''' buttons.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        If antalkryss_lucka_grundram(14) = False Then
            antalkryss_lucka_grundram(14) = True
            Button16.BackColor = Color.Gold
        Else
            antalkryss_lucka_grundram(14) = False
            Button16.BackColor = Color.White
        End If
        check_antal_kryss_lucka_grundram()
    End Sub

    ''' <summary>
    ''' The away-win row is also numbered backwards: Button45 writes index 0 of
    ''' antaltvaor_lucka_grundram.
    ''' </summary>
    Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.Click
        If antaltvaor_lucka_grundram(0) = False Then
            antaltvaor_lucka_grundram(0) = True
            Button45.BackColor = Color.Gold
        Else
            antaltvaor_lucka_grundram(0) = False
            Button45.BackColor = Color.White
        End If
        check_antal_tvaor_lucka_grundram()
    End Sub

    ''' <summary>
    ''' This name differs only in case from its neighbours; the Handles clause binds it to
    ''' Button44.Click regardless of the name.
    ''' </summary>
    Private Sub Button44_click(sender As Object, e As EventArgs) Handles Button44.Click
        If antaltvaor_lucka_grundram(1) = False Then
            antaltvaor_lucka_grundram(1) = True
            Button44.BackColor = Color.Gold
        Else
            antaltvaor_lucka_grundram(1) = False
            Button44.BackColor = Color.White
        End If
        check_antal_tvaor_lucka_grundram()
    End Sub

    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click
        If antaltvaor_lucka_grundram(2) = False Then
            antaltvaor_lucka_grundram(2) = True
            Button43.BackColor = Color.Gold
        Else
            antaltvaor_lucka_grundram(2) = False
            Button43.BackColor = Color.White
        End If
        check_antal_tvaor_lucka_grundram()
    End Sub

    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click
        If antaltvaor_lucka_grundram(3) = False Then
            antaltvaor_lucka_grundram(3) = True
            Button42.BackColor = Color.Gold
        Else
            antaltvaor_lucka_grundram(3) = False
            Button42.BackColor = Color.White
        End If
        check_antal_tvaor_lucka_grundram()
    End Sub

    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click
        If antaltvaor_lucka_grundram(4) = False Then
            antaltvaor_lucka_grundram(4) = True
            Button41.BackColor = Color.Gold
        Else
            antaltvaor_lucka_grundram(4) = False
            Button41.BackColor = Color.White
        End If
        check_antal_tvaor_lucka_grundram()
    End Sub

    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click
        If antaltvaor_lucka_grundram(5) = False Then
            antaltvaor_lucka_grundram(5) = True
            Button40.BackColor = Color.Gold
        Else
            antaltvaor_lucka_grundram(5) = False
            Button40.BackColor = Color.White
        End If
        check_antal_tvaor_lucka_grundram()
    End Sub

    ''' <summary>
    ''' Button39 is value 6; in this row the index is 45 minus the button number.
    ''' </summary>
    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click
        If antaltvaor_lucka_grundram(6) = False Then
            antaltvaor_lucka_grundram(6) = True
            Button39.BackColor = Color.Gold
        Else
            antaltvaor_lucka_grundram(6) = False
            Button39.BackColor = Color.White
        End If
        check_antal_tvaor_lucka_grundram()
    End Sub

    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        If antaltvaor_lucka_grundram(7) = False Then
            antaltvaor_lucka_grundram(7) = True
            Button38.BackColor = Color.Gold
        Else
            antaltvaor_lucka_grundram(7) = False
            Button38.BackColor = Color.White
        End If
        check_antal_tvaor_lucka_grundram()
    End Sub

    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click
        If antaltvaor_lucka_grundram(8) = False Then
            antaltvaor_lucka_grundram(8) = True
            Button37.BackColor = Color.Gold
        Else
            antaltvaor_lucka_grundram(8) = False
            Button37.BackColor = Color.White
        End If
        check_antal_tvaor_lucka_grundram()
    End Sub

    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        If antaltvaor_lucka_grundram(9) = False Then
            antaltvaor_lucka_grundram(9) = True
            Button36.BackColor = Color.Gold
        Else
            antaltvaor_lucka_grundram(9) = False
            Button36.BackColor = Color.White
        End If
        check_antal_tvaor_lucka_grundram()
    End Sub

    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        If antaltvaor_lucka_grundram(10) = False Then
            antaltvaor_lucka_grundram(10) = True
            Button35.BackColor = Color.Gold
        Else
            antaltvaor_lucka_grundram(10) = False
            Button35.BackColor = Color.White
        End If
        check_antal_tvaor_lucka_grundram()
    End Sub

    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        If antaltvaor_lucka_grundram(11) = False Then
            antaltvaor_lucka_grundram(11) = True
            Button34.BackColor = Color.Gold
        Else
            antaltvaor_lucka_grundram(11) = False
            Button34.BackColor = Color.White
        End If
        check_antal_tvaor_lucka_grundram()
    End Sub

    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        If antaltvaor_lucka_grundram(12) = False Then
            antaltvaor_lucka_grundram(12) = True
            Button33.BackColor = Color.Gold
        Else
            antaltvaor_lucka_grundram(12) = False
            Button33.BackColor = Color.White
        End If
        check_antal_tvaor_lucka_grundram()
    End Sub

    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        If antaltvaor_lucka_grundram(13) = False Then
            antaltvaor_lucka_grundram(13) = True
            Button32.BackColor = Color.Gold
        Else
            antaltvaor_lucka_grundram(13) = False
            Button32.BackColor = Color.White
        End If
        check_antal_tvaor_lucka_grundram()
    End Sub

    ''' <summary>
    ''' Button31 is value 14 in this row, the highest index the arrays take.
    ''' </summary>
    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        If antaltvaor_lucka_grundram(14) = False Then
            antaltvaor_lucka_grundram(14) = True
            Button31.BackColor = Color.Gold
        Else
            antaltvaor_lucka_grundram(14) = False
            Button31.BackColor = Color.White
        End If
        check_antal_tvaor_lucka_grundram()
    End Sub

#End Region

#Region "checkproduktbildsanalys"

    ''' <summary>
    ''' Shared by all four check routines. Form6.Button3 is painted Gold while any of filter(7),
    ''' filter(8), filter(9) or filter(23) is on, and WhiteSmoke when none is, so it shows whether
    ''' this screen holds any active filter. Example: filter(8) True with the rest False still gives
    ''' Gold.
    ''' </summary>
    Sub check_knappar_farg()
        If filter(7) Or filter(8) Or filter(9) Or filter(23) Then
            Form6.Button3.BackColor = Color.Gold
        Else
            Form6.Button3.BackColor = Color.WhiteSmoke
        End If
        ' Any change here voids earlier results: both reduction-done flags are cleared,
        ' Form2.Button6 is reset to White and Form2.Stoppared is called. This runs on every click,
        ' including clicks that leave the flags as they were.
        grundramsreduceringklar = False
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
        Form2.Stoppared()
    End Sub

#End Region

#Region "CHECKEKT"

    ''' <summary>
    ''' First handler of the all-signs row. Button60 writes index 0 of antal_ekt_lucka_grundram, and
    ''' the row again runs backwards, ending with Button46 at index 14.
    ''' </summary>
    Private Sub Button60_Click(sender As Object, e As EventArgs) Handles Button60.Click
        If antal_ekt_lucka_grundram(0) = False Then
            antal_ekt_lucka_grundram(0) = True
            Button60.BackColor = Color.Gold
        Else
            antal_ekt_lucka_grundram(0) = False
            Button60.BackColor = Color.White
        End If
        ' A click in this row recomputes only filter(23) and leaves the other three flags as they
        ' are.
        check_antal_ekt_lucka_grundram()
    End Sub

    Private Sub Button59_Click(sender As Object, e As EventArgs) Handles Button59.Click
        If antal_ekt_lucka_grundram(1) = False Then
            antal_ekt_lucka_grundram(1) = True
            Button59.BackColor = Color.Gold
        Else
            antal_ekt_lucka_grundram(1) = False
            Button59.BackColor = Color.White
        End If
        check_antal_ekt_lucka_grundram()
    End Sub

    Private Sub Button58_Click(sender As Object, e As EventArgs) Handles Button58.Click
        If antal_ekt_lucka_grundram(2) = False Then
            antal_ekt_lucka_grundram(2) = True
            Button58.BackColor = Color.Gold
        Else
            antal_ekt_lucka_grundram(2) = False
            Button58.BackColor = Color.White
        End If
        check_antal_ekt_lucka_grundram()
    End Sub

    Private Sub Button57_Click(sender As Object, e As EventArgs) Handles Button57.Click
        If antal_ekt_lucka_grundram(3) = False Then
            antal_ekt_lucka_grundram(3) = True
            Button57.BackColor = Color.Gold
        Else
            antal_ekt_lucka_grundram(3) = False
            Button57.BackColor = Color.White
        End If
        check_antal_ekt_lucka_grundram()
    End Sub

    Private Sub Button56_Click(sender As Object, e As EventArgs) Handles Button56.Click
        If antal_ekt_lucka_grundram(4) = False Then
            antal_ekt_lucka_grundram(4) = True
            Button56.BackColor = Color.Gold
        Else
            antal_ekt_lucka_grundram(4) = False
            Button56.BackColor = Color.White
        End If
        check_antal_ekt_lucka_grundram()
    End Sub

    Private Sub Button55_Click(sender As Object, e As EventArgs) Handles Button55.Click
        If antal_ekt_lucka_grundram(5) = False Then
            antal_ekt_lucka_grundram(5) = True
            Button55.BackColor = Color.Gold
        Else
            antal_ekt_lucka_grundram(5) = False
            Button55.BackColor = Color.White
        End If
        check_antal_ekt_lucka_grundram()
    End Sub

    ''' <summary>
    ''' Button54 is value 6; in this row the index is 60 minus the button number.
    ''' </summary>
    Private Sub Button54_Click(sender As Object, e As EventArgs) Handles Button54.Click
        If antal_ekt_lucka_grundram(6) = False Then
            antal_ekt_lucka_grundram(6) = True
            Button54.BackColor = Color.Gold
        Else
            antal_ekt_lucka_grundram(6) = False
            Button54.BackColor = Color.White
        End If
        check_antal_ekt_lucka_grundram()
    End Sub

    Private Sub Button53_Click(sender As Object, e As EventArgs) Handles Button53.Click
        If antal_ekt_lucka_grundram(7) = False Then
            antal_ekt_lucka_grundram(7) = True
            Button53.BackColor = Color.Gold
        Else
            antal_ekt_lucka_grundram(7) = False
            Button53.BackColor = Color.White
        End If
        check_antal_ekt_lucka_grundram()
    End Sub

    Private Sub Button52_Click(sender As Object, e As EventArgs) Handles Button52.Click
        If antal_ekt_lucka_grundram(8) = False Then
            antal_ekt_lucka_grundram(8) = True
            Button52.BackColor = Color.Gold
        Else
            antal_ekt_lucka_grundram(8) = False
            Button52.BackColor = Color.White
        End If
        check_antal_ekt_lucka_grundram()
    End Sub

    Private Sub Button51_Click(sender As Object, e As EventArgs) Handles Button51.Click
        If antal_ekt_lucka_grundram(9) = False Then
            antal_ekt_lucka_grundram(9) = True
            Button51.BackColor = Color.Gold
        Else
            antal_ekt_lucka_grundram(9) = False
            Button51.BackColor = Color.White
        End If
        check_antal_ekt_lucka_grundram()
    End Sub

    Private Sub Button50_Click(sender As Object, e As EventArgs) Handles Button50.Click
        If antal_ekt_lucka_grundram(10) = False Then
            antal_ekt_lucka_grundram(10) = True
            Button50.BackColor = Color.Gold
        Else
            antal_ekt_lucka_grundram(10) = False
            Button50.BackColor = Color.White
        End If
        check_antal_ekt_lucka_grundram()
    End Sub

    Private Sub Button49_Click(sender As Object, e As EventArgs) Handles Button49.Click
        If antal_ekt_lucka_grundram(11) = False Then
            antal_ekt_lucka_grundram(11) = True
            Button49.BackColor = Color.Gold
        Else
            antal_ekt_lucka_grundram(11) = False
            Button49.BackColor = Color.White
        End If
        check_antal_ekt_lucka_grundram()
    End Sub

    Private Sub Button48_Click(sender As Object, e As EventArgs) Handles Button48.Click
        If antal_ekt_lucka_grundram(12) = False Then
            antal_ekt_lucka_grundram(12) = True
            Button48.BackColor = Color.Gold
        Else
            antal_ekt_lucka_grundram(12) = False
            Button48.BackColor = Color.White
        End If
        check_antal_ekt_lucka_grundram()
    End Sub

    Private Sub Button47_Click(sender As Object, e As EventArgs) Handles Button47.Click
        If antal_ekt_lucka_grundram(13) = False Then
            antal_ekt_lucka_grundram(13) = True
            Button47.BackColor = Color.Gold
        Else
            antal_ekt_lucka_grundram(13) = False
            Button47.BackColor = Color.White
        End If
        check_antal_ekt_lucka_grundram()
    End Sub

    ''' <summary>
    ''' Button46 starts hidden in InitializeComponent, like the other value-14 buttons, so this
    ''' handler can run only after skapaantalspelobjekt has shown it.
    ''' </summary>
    Private Sub Button46_Click(sender As Object, e As EventArgs) Handles Button46.Click
        If antal_ekt_lucka_grundram(14) = False Then
            antal_ekt_lucka_grundram(14) = True
            Button46.BackColor = Color.Gold
        Else
            antal_ekt_lucka_grundram(14) = False
            Button46.BackColor = Color.White
        End If
        check_antal_ekt_lucka_grundram()
    End Sub

#End Region

#Region "RENSA ALLT"

    ''' <summary>
    ''' Clears the home-win row. Every entry of antalettor_lucka_grundram is set to False and every
    ''' button goes back to White, then the check routine drops filter(7) and refreshes the menu
    ''' button and reduction state.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Clears all 15 slots, including those whose buttons are hidden, so no hidden choice
        ' survives the reset.
        For i = 0 To 14
            antalettor_lucka_grundram(i) = False
        Next
        Button1.BackColor = Color.White
        Button2.BackColor = Color.White
        Button3.BackColor = Color.White
        Button4.BackColor = Color.White
        Button5.BackColor = Color.White
        Button6.BackColor = Color.White
        Button7.BackColor = Color.White
        Button8.BackColor = Color.White
        Button9.BackColor = Color.White
        Button10.BackColor = Color.White
        Button11.BackColor = Color.White
        Button12.BackColor = Color.White
        Button13.BackColor = Color.White
        Button14.BackColor = Color.White
        Button15.BackColor = Color.White
        ' Must run after the array is cleared; if it ran earlier, it would see the old entries and
        ' leave filter(7) on.
        check_antal_ettor_lucka_grundram()
    End Sub

    ''' <summary>
    ''' Performs the same reset for the draw row and filter(8); the picture box sits beside the
    ''' second panel.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        For i = 0 To 14
            antalkryss_lucka_grundram(i) = False
        Next
        Button30.BackColor = Color.White
        Button29.BackColor = Color.White
        Button28.BackColor = Color.White
        Button27.BackColor = Color.White
        Button26.BackColor = Color.White
        Button25.BackColor = Color.White
        Button24.BackColor = Color.White
        Button23.BackColor = Color.White
        Button22.BackColor = Color.White
        Button21.BackColor = Color.White
        Button20.BackColor = Color.White
        Button19.BackColor = Color.White
        Button18.BackColor = Color.White
        Button17.BackColor = Color.White
        Button16.BackColor = Color.White
        check_antal_kryss_lucka_grundram()
    End Sub

    ''' <summary>
    ''' Performs the same reset for the away-win row and filter(9).
    ''' </summary>
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        For i = 0 To 14
            antaltvaor_lucka_grundram(i) = False
        Next
        Button45.BackColor = Color.White
        Button44.BackColor = Color.White
        Button43.BackColor = Color.White
        Button42.BackColor = Color.White
        Button41.BackColor = Color.White
        Button40.BackColor = Color.White
        Button39.BackColor = Color.White
        Button38.BackColor = Color.White
        Button37.BackColor = Color.White
        Button36.BackColor = Color.White
        Button35.BackColor = Color.White
        Button34.BackColor = Color.White
        Button33.BackColor = Color.White
        Button32.BackColor = Color.White
        Button31.BackColor = Color.White
        check_antal_tvaor_lucka_grundram()
    End Sub

    ''' <summary>
    ''' Clears all four rows at once. All four arrays are emptied in one loop before any check
    ''' routine runs, and then each row's check is called in turn, so check_knappar_farg and
    ''' Form2.Stoppared run four times.
    ''' </summary>
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click

        For i = 0 To 14
            antalettor_lucka_grundram(i) = False
            antalkryss_lucka_grundram(i) = False
            antaltvaor_lucka_grundram(i) = False
            antal_ekt_lucka_grundram(i) = False
        Next

        Button1.BackColor = Color.White
        Button2.BackColor = Color.White
        Button3.BackColor = Color.White
        Button4.BackColor = Color.White
        Button5.BackColor = Color.White
        Button6.BackColor = Color.White
        Button7.BackColor = Color.White
        Button8.BackColor = Color.White
        Button9.BackColor = Color.White
        Button10.BackColor = Color.White
        Button11.BackColor = Color.White
        Button12.BackColor = Color.White
        Button13.BackColor = Color.White
        Button14.BackColor = Color.White
        Button15.BackColor = Color.White
        ' After this first check only filter(7) has been recomputed; filter(8), filter(9) and
        ' filter(23) still hold their old values, so Form6.Button3 can stay Gold for now. Example:
        ' if only the draw row was set before the reset, the button turns WhiteSmoke only after
        ' check_antal_kryss_lucka_grundram runs below.
        check_antal_ettor_lucka_grundram()

        Button30.BackColor = Color.White
        Button29.BackColor = Color.White
        Button28.BackColor = Color.White
        Button27.BackColor = Color.White
        Button26.BackColor = Color.White
        Button25.BackColor = Color.White
        Button24.BackColor = Color.White
        Button23.BackColor = Color.White
        Button22.BackColor = Color.White
        Button21.BackColor = Color.White
        Button20.BackColor = Color.White
        Button19.BackColor = Color.White
        Button18.BackColor = Color.White
        Button17.BackColor = Color.White
        Button16.BackColor = Color.White
        check_antal_kryss_lucka_grundram()

        Button45.BackColor = Color.White
        Button44.BackColor = Color.White
        Button43.BackColor = Color.White
        Button42.BackColor = Color.White
        Button41.BackColor = Color.White
        Button40.BackColor = Color.White
        Button39.BackColor = Color.White
        Button38.BackColor = Color.White
        Button37.BackColor = Color.White
        Button36.BackColor = Color.White
        Button35.BackColor = Color.White
        Button34.BackColor = Color.White
        Button33.BackColor = Color.White
        Button32.BackColor = Color.White
        Button31.BackColor = Color.White
        check_antal_tvaor_lucka_grundram()

        Button60.BackColor = Color.White
        Button59.BackColor = Color.White
        Button58.BackColor = Color.White
        Button57.BackColor = Color.White
        Button56.BackColor = Color.White
        Button55.BackColor = Color.White
        Button54.BackColor = Color.White
        Button53.BackColor = Color.White
        Button52.BackColor = Color.White
        Button51.BackColor = Color.White
        Button50.BackColor = Color.White
        Button49.BackColor = Color.White
        Button48.BackColor = Color.White
        Button47.BackColor = Color.White
        Button46.BackColor = Color.White
        ' This last check runs once all four flags have been recomputed, so the final colour of
        ' Form6.Button3 is settled here.
        check_antal_ekt_lucka_grundram()
    End Sub

    ''' <summary>
    ''' Clears the all-signs row and filter(23); this picture box sits beside the fourth panel, as
    ''' PictureBox1 to PictureBox3 sit beside the first three.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        For i = 0 To 14
            antal_ekt_lucka_grundram(i) = False
        Next
        Button60.BackColor = Color.White
        Button59.BackColor = Color.White
        Button58.BackColor = Color.White
        Button57.BackColor = Color.White
        Button56.BackColor = Color.White
        Button55.BackColor = Color.White
        Button54.BackColor = Color.White
        Button53.BackColor = Color.White
        Button52.BackColor = Color.White
        Button51.BackColor = Color.White
        Button50.BackColor = Color.White
        Button49.BackColor = Color.White
        Button48.BackColor = Color.White
        Button47.BackColor = Color.White
        Button46.BackColor = Color.White
        ' Only filter(23) changes here, but check_knappar_farg still reads all four flags, so
        ' Form6.Button3 stays Gold if another row still has a value chosen.
        check_antal_ekt_lucka_grundram()
    End Sub

#End Region

End Class
