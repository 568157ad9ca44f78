''' <summary>
''' Each count button toggles one Boolean entry in a shared array, indexed by the count printed on
''' the button, and is painted gold while that entry is set. Every toggle or bin click then calls
''' its row's check routine, which recomputes one slot of filter and then calls check_knappar_farg
''' to repaint Form6.Button6 and halt any reduction in progress. The arrays, filter, spelobjekt and
''' the two completion flags live outside this class as shared state.
''' </summary>
Public Class Form15
    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    ''' <summary>
    ''' Recomputes filter(16) from the home-win triple counts. The slot is cleared first and set
    ''' again if any of entries 0 to 14 is True, so deselecting the last chosen count turns the
    ''' filter off. For example, with only entry 2 set the loop sets filter(16) True; after the bin
    ''' clears entries 0 to 5 it stays False.
    ''' </summary>
    Sub check_antal_ettor_tripplar_grundram()
        filter(16) = False
        For i = 0 To 14
            If antalettor_tripplar_grundram(i) = True Then filter(16) = True
        Next
        check_knappar_farg()


    End Sub
    ''' <summary>
    ''' Same scan as the routine above, but over the draw counts, driving filter(17).
    ''' </summary>
    Sub check_antal_kryss_tripplar_grundram()
        filter(17) = False
        For i = 0 To 14
            If antalkryss_tripplar_grundram(i) = True Then filter(17) = True
        Next
        check_knappar_farg()

    End Sub
    ''' <summary>
    ''' Same scan over the away-win counts, driving filter(18).
    ''' </summary>
    Sub check_antal_tvaor_tripplar_grundram()
        filter(18) = False
        For i = 0 To 14
            If antaltvaor_tripplar_grundram(i) = True Then filter(18) = True
        Next
        check_knappar_farg()

    End Sub
    ''' <summary>
    ''' Runs after every change from any row. Form6.Button6 turns gold when at least one of the five
    ''' slots this form sets (16, 17, 18, 28, 29) is True, and whitesmoke when none is; no other
    ''' filter slots are consulted here.
    ''' </summary>
    Sub check_knappar_farg()
        If filter(16) = True Or filter(17) = True Or filter(18) = True Or filter(28) = True Or filter(29) = True Then
            Form6.Button6.BackColor = Color.Gold
        Else
            Form6.Button6.BackColor = Color.WhiteSmoke
        End If

        ' Both completion flags are cleared and Form2.Stoppared is called on every change, even a
        ' toggle that leaves the filter value as it was, so a result reached under the old
        ' selection is no longer marked finished.
        grundramsreduceringklar = False
        utgangsramsreduceringklar = False
        Form2.Stoppared()
    End Sub

    ''' <summary>
    ''' Toggle pattern used by every count button: the array entry at the button's count flips, and
    ''' the button's colour follows it, gold when set and white when clear. Colour and array stay in
    ''' step as long as only this form changes the entry. Button1 shows 0, so it flips entry 0.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If antalettor_tripplar_grundram(0) = False Then

            antalettor_tripplar_grundram(0) = True
            Button1.BackColor = Color.Gold
        Else
            antalettor_tripplar_grundram(0) = False
            Button1.BackColor = Color.White
        End If
        check_antal_ettor_tripplar_grundram()
    End Sub
    ''' <summary>
    ''' Scan for the mixed 1X2 triple counts (Panel5 row, Button70 to Button66), driving filter(29).
    ''' </summary>
    Sub check_antal_1x2_tripplar_grundram()
        filter(29) = False
        For i = 0 To 14
            If antal_1x2_tripplar_grundram(i) = True Then filter(29) = True
        Next
        check_knappar_farg()

    End Sub
    ''' <summary>
    ''' Scan for the 1/X/2 row (Panel4, Button60 to Button57), driving filter(28).
    ''' </summary>
    Sub check_antal_ekt_tripplar_grundram()
        filter(28) = False
        For i = 0 To 14
            If antal_ekt_tripplar_grundram(i) = True Then filter(28) = True
        Next
        check_knappar_farg()

    End Sub

    ''' <summary>
    ''' Button2 shows count 1 of the home-win row, so it flips entry 1; Button3 and Button4 below
    ''' follow with entries 2 and 3.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If antalettor_tripplar_grundram(1) = False Then

            antalettor_tripplar_grundram(1) = True
            Button2.BackColor = Color.Gold
        Else
            antalettor_tripplar_grundram(1) = False
            Button2.BackColor = Color.White
        End If
        check_antal_ettor_tripplar_grundram()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If antalettor_tripplar_grundram(2) = False Then

            antalettor_tripplar_grundram(2) = True
            Button3.BackColor = Color.Gold
        Else
            antalettor_tripplar_grundram(2) = False
            Button3.BackColor = Color.White
        End If
        check_antal_ettor_tripplar_grundram()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If antalettor_tripplar_grundram(3) = False Then

            antalettor_tripplar_grundram(3) = True
            Button4.BackColor = Color.Gold
        Else
            antalettor_tripplar_grundram(3) = False
            Button4.BackColor = Color.White
        End If
        check_antal_ettor_tripplar_grundram()
    End Sub

    ''' <summary>
    ''' Draw row: Button30 to Button27 show 0 to 3, so the index falls as the button number rises;
    ''' Button30 flips entry 0.
    ''' </summary>
    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        If antalkryss_tripplar_grundram(0) = False Then

            antalkryss_tripplar_grundram(0) = True
            Button30.BackColor = Color.Gold
        Else
            antalkryss_tripplar_grundram(0) = False
            Button30.BackColor = Color.White
        End If
        check_antal_kryss_tripplar_grundram()
    End Sub

    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        If antalkryss_tripplar_grundram(1) = False Then

            antalkryss_tripplar_grundram(1) = True
            Button29.BackColor = Color.Gold
        Else
            antalkryss_tripplar_grundram(1) = False
            Button29.BackColor = Color.White
        End If
        check_antal_kryss_tripplar_grundram()
    End Sub

    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        If antalkryss_tripplar_grundram(2) = False Then

            antalkryss_tripplar_grundram(2) = True
            Button28.BackColor = Color.Gold
        Else
            antalkryss_tripplar_grundram(2) = False
            Button28.BackColor = Color.White
        End If
        check_antal_kryss_tripplar_grundram()
    End Sub

    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        If antalkryss_tripplar_grundram(3) = False Then

            antalkryss_tripplar_grundram(3) = True
            Button27.BackColor = Color.Gold
        Else
            antalkryss_tripplar_grundram(3) = False
            Button27.BackColor = Color.White
        End If
        check_antal_kryss_tripplar_grundram()
    End Sub

    ''' <summary>
    ''' The away-win row uses the same reversed numbering: Button45 is count 0 and Button42 is count
    ''' 3.
    ''' </summary>
    Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.Click
        If antaltvaor_tripplar_grundram(0) = False Then

            antaltvaor_tripplar_grundram(0) = True
            Button45.BackColor = Color.Gold
        Else
            antaltvaor_tripplar_grundram(0) = False
            Button45.BackColor = Color.White
        End If
        check_antal_tvaor_tripplar_grundram()
    End Sub

    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
        If antaltvaor_tripplar_grundram(1) = False Then

            antaltvaor_tripplar_grundram(1) = True
            Button44.BackColor = Color.Gold
        Else
            antaltvaor_tripplar_grundram(1) = False
            Button44.BackColor = Color.White
        End If
        check_antal_tvaor_tripplar_grundram()
    End Sub

    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click
        If antaltvaor_tripplar_grundram(2) = False Then

            antaltvaor_tripplar_grundram(2) = True
            Button43.BackColor = Color.Gold
        Else
            antaltvaor_tripplar_grundram(2) = False
            Button43.BackColor = Color.White
        End If
        check_antal_tvaor_tripplar_grundram()
    End Sub

    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click
        If antaltvaor_tripplar_grundram(3) = False Then

            antaltvaor_tripplar_grundram(3) = True
            Button42.BackColor = Color.Gold
        Else
            antaltvaor_tripplar_grundram(3) = False
            Button42.BackColor = Color.White
        End If
        check_antal_tvaor_tripplar_grundram()
    End Sub

    ''' <summary>
    ''' Button57 is the count-3 button of the 1/X/2 row, so it flips entry 3 of
    ''' antal_ekt_tripplar_grundram even though it is placed before the handlers for counts 0 to 2
    ''' further down.
    ''' </summary>
    Private Sub Button57_Click(sender As Object, e As EventArgs) Handles Button57.Click
        If antal_ekt_tripplar_grundram(3) = False Then

            antal_ekt_tripplar_grundram(3) = True
            Button57.BackColor = Color.Gold
        Else
            antal_ekt_tripplar_grundram(3) = False
            Button57.BackColor = Color.White
        End If
        check_antal_ekt_tripplar_grundram()
    End Sub

    ''' <summary>
    ''' Handles Button70, count 0 of the 1X2 row. This and the next four handlers cover Button70 to
    ''' Button66, entries 0 to 4; it is the only row with a count-4 button.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button70.Click
        If antal_1x2_tripplar_grundram(0) = False Then

            antal_1x2_tripplar_grundram(0) = True
            Button70.BackColor = Color.Gold
        Else
            antal_1x2_tripplar_grundram(0) = False
            Button70.BackColor = Color.White
        End If
        check_antal_1x2_tripplar_grundram()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button69.Click
        If antal_1x2_tripplar_grundram(1) = False Then

            antal_1x2_tripplar_grundram(1) = True
            Button69.BackColor = Color.Gold
        Else
            antal_1x2_tripplar_grundram(1) = False
            Button69.BackColor = Color.White
        End If
        check_antal_1x2_tripplar_grundram()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button68.Click
        If antal_1x2_tripplar_grundram(2) = False Then

            antal_1x2_tripplar_grundram(2) = True
            Button68.BackColor = Color.Gold
        Else
            antal_1x2_tripplar_grundram(2) = False
            Button68.BackColor = Color.White
        End If
        check_antal_1x2_tripplar_grundram()
    End Sub

    ''' <summary>
    ''' Button67 is count 3 of the 1X2 row and is hidden when spelobjekt is below 9.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button67.Click
        If antal_1x2_tripplar_grundram(3) = False Then

            antal_1x2_tripplar_grundram(3) = True
            Button67.BackColor = Color.Gold
        Else
            antal_1x2_tripplar_grundram(3) = False
            Button67.BackColor = Color.White
        End If
        check_antal_1x2_tripplar_grundram()
    End Sub

    ''' <summary>
    ''' Button66 is count 4, entry 4, and is hidden when spelobjekt is below 12.
    ''' </summary>
    Private Sub Button56_Click(sender As Object, e As EventArgs) Handles Button66.Click
        If antal_1x2_tripplar_grundram(4) = False Then

            antal_1x2_tripplar_grundram(4) = True
            Button66.BackColor = Color.Gold
        Else
            antal_1x2_tripplar_grundram(4) = False
            Button66.BackColor = Color.White
        End If
        check_antal_1x2_tripplar_grundram()
    End Sub

    ''' <summary>
    ''' Button60 to Button58 give counts 0 to 2 of the 1/X/2 row, completing it together with
    ''' Button57 above.
    ''' </summary>
    Private Sub Button60_Click(sender As Object, e As EventArgs) Handles Button60.Click
        If antal_ekt_tripplar_grundram(0) = False Then

            antal_ekt_tripplar_grundram(0) = True
            Button60.BackColor = Color.Gold
        Else
            antal_ekt_tripplar_grundram(0) = False
            Button60.BackColor = Color.White
        End If
        check_antal_ekt_tripplar_grundram()
    End Sub

    Private Sub Button59_Click(sender As Object, e As EventArgs) Handles Button59.Click
        If antal_ekt_tripplar_grundram(1) = False Then

            antal_ekt_tripplar_grundram(1) = True
            Button59.BackColor = Color.Gold
        Else
            antal_ekt_tripplar_grundram(1) = False
            Button59.BackColor = Color.White
        End If
        check_antal_ekt_tripplar_grundram()
    End Sub

    Private Sub Button58_Click(sender As Object, e As EventArgs) Handles Button58.Click
        If antal_ekt_tripplar_grundram(2) = False Then

            antal_ekt_tripplar_grundram(2) = True
            Button58.BackColor = Color.Gold
        Else
            antal_ekt_tripplar_grundram(2) = False
            Button58.BackColor = Color.White
        End If
        check_antal_ekt_tripplar_grundram()
    End Sub
    ''' <summary>
    ''' Makes every count button visible, then hides the counts that cannot occur for the current
    ''' spelobjekt. The tests apply cumulatively. With spelobjekt = 10, the first test hides
    ''' Button66 (count 4) and the second hides the count-3 buttons of the four four-button rows,
    ''' leaving 0 to 2 there and 0 to 3 in the 1X2 row. With spelobjekt = 6 every test fires,
    ''' leaving counts 0 and 1 in the four rows and 0 to 2 in the 1X2 row.
    ''' </summary>
    Sub skapaantalspelobjekt()
        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = True
        Button4.Visible = True
        Button27.Visible = True
        Button28.Visible = True
        Button29.Visible = True
        Button30.Visible = True
        Button42.Visible = True
        Button43.Visible = True
        Button44.Visible = True
        Button45.Visible = True
        Button57.Visible = True
        Button58.Visible = True
        Button59.Visible = True
        Button60.Visible = True
        Button66.Visible = True
        Button67.Visible = True
        Button68.Visible = True
        Button69.Visible = True
        Button70.Visible = True
        ' Only Visible changes here. Array entries and colours of hidden buttons are left as they
        ' were, so a count set earlier still counts in the filter scans.
        If spelobjekt < 12 Then
            Button66.Visible = False
        End If
        If spelobjekt < 11 Then
            Button4.Visible = False
            Button27.Visible = False
            Button42.Visible = False
            Button57.Visible = False
        End If
        If spelobjekt < 9 Then
            Button67.Visible = False
        End If
        If spelobjekt < 7 Then
            Button3.Visible = False
            Button28.Visible = False
            Button43.Visible = False
            Button58.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Bin for the home-win row: clears entries 0 to 5, which include the four indexes its buttons
    ''' set, and whites the buttons. It then rescans, so with no entry above 5 set, filter(16)
    ''' becomes False and the change reaches Form6 and Form2.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click 'radera ettor
        For i = 0 To 5
            antalettor_tripplar_grundram(i) = False
        Next
        Button1.BackColor = Color.White
        Button2.BackColor = Color.White
        Button3.BackColor = Color.White
        Button4.BackColor = Color.White
        check_antal_ettor_tripplar_grundram()

    End Sub

    ''' <summary>
    ''' Same clearing for the draw row, ending with the filter(17) rescan.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click 'radera kryss
        For i = 0 To 5
            antalkryss_tripplar_grundram(i) = False
        Next
        Button30.BackColor = Color.White
        Button29.BackColor = Color.White
        Button28.BackColor = Color.White
        Button27.BackColor = Color.White
        check_antal_kryss_tripplar_grundram()

    End Sub

    ''' <summary>
    ''' Same clearing for the away-win row, ending with the filter(18) rescan.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click 'radera tvåor
        For i = 0 To 5
            antaltvaor_tripplar_grundram(i) = False
        Next
        Button45.BackColor = Color.White
        Button44.BackColor = Color.White
        Button43.BackColor = Color.White
        Button42.BackColor = Color.White
        check_antal_tvaor_tripplar_grundram()

    End Sub

    ''' <summary>
    ''' The 1X2 row clears entries 0 to 7, covering its five indexes 0 to 4, and rescans filter(29).
    ''' </summary>
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click 'radera 1x2
        For i = 0 To 7
            antal_1x2_tripplar_grundram(i) = False
        Next
        Button70.BackColor = Color.White
        Button69.BackColor = Color.White
        Button68.BackColor = Color.White
        Button67.BackColor = Color.White
        Button66.BackColor = Color.White
        check_antal_1x2_tripplar_grundram()

    End Sub

    ''' <summary>
    ''' Clearing for the 1/X/2 row, ending with the filter(28) rescan.
    ''' </summary>
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click 'radera ekt
        For i = 0 To 5
            antal_ekt_tripplar_grundram(i) = False
        Next
        Button60.BackColor = Color.White
        Button59.BackColor = Color.White
        Button58.BackColor = Color.White
        Button57.BackColor = Color.White
        check_antal_ekt_tripplar_grundram()

    End Sub

    ''' <summary>
    ''' Clears all five rows with the same steps as the five bins. Each rescan calls
    ''' check_knappar_farg, so Form2.Stoppared runs five times. Form6.Button6 turns whitesmoke only
    ''' after the last rescan, because earlier rescans still see the rows not yet cleared.
    ''' </summary>
    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        For i = 0 To 5
            antalettor_tripplar_grundram(i) = False
        Next
        Button1.BackColor = Color.White
        Button2.BackColor = Color.White
        Button3.BackColor = Color.White
        Button4.BackColor = Color.White
        check_antal_ettor_tripplar_grundram()
        For i = 0 To 5
            antalkryss_tripplar_grundram(i) = False
        Next
        Button30.BackColor = Color.White
        Button29.BackColor = Color.White
        Button28.BackColor = Color.White
        Button27.BackColor = Color.White
        check_antal_kryss_tripplar_grundram()
        For i = 0 To 5
            antaltvaor_tripplar_grundram(i) = False
        Next
        Button45.BackColor = Color.White
        Button44.BackColor = Color.White
        Button43.BackColor = Color.White
        Button42.BackColor = Color.White
        check_antal_tvaor_tripplar_grundram()
        For i = 0 To 7
            antal_1x2_tripplar_grundram(i) = False
        Next
        Button70.BackColor = Color.White
        Button69.BackColor = Color.White
        Button68.BackColor = Color.White
        Button67.BackColor = Color.White
        Button66.BackColor = Color.White
        check_antal_1x2_tripplar_grundram()
        For i = 0 To 5
            antal_ekt_tripplar_grundram(i) = False
        Next
        Button60.BackColor = Color.White
        Button59.BackColor = Color.White
        Button58.BackColor = Color.White
        Button57.BackColor = Color.White
        check_antal_ekt_tripplar_grundram()
    End Sub

    Private Sub Form15_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub
End Class
