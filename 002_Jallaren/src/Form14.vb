Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D

''' <summary>
''' Keeps five rows of toggle buttons in step with five shared Boolean arrays and with entries 13,
''' 14, 15, 26 and 27 of the shared filter array. A click flips one array slot and paints its button
''' Gold or White. The row's check routine then rescans the whole array to set that row's filter
''' entry and hands over to check_knappar_farg, which recolours Form6.Button5 and clears both
''' reduction-done flags. The trash pictures clear one row each, and PictureBox6 clears all five in
''' turn. skapaantalspelobjekt is the only code here that hides buttons, and hiding a button leaves
''' its array slot and colour untouched.
''' </summary>
Public Class Form14
    ''' <summary>
    ''' First makes all 30 count buttons visible, so every call starts from a full set whether
    ''' spelobjekt grew or shrank since the last call. It then hides the top counts with thresholds.
    ''' Example: spelobjekt = 9 passes the tests for below 14, 12, 11 and 10 but not below 8, which
    ''' leaves counts 0 to 3 in the four six-button rows and 0 to 4 in the 1X2 row. With spelobjekt
    ''' = 14 or more nothing is hidden. A hidden button that was Gold keeps its True slot, so it
    ''' still counts in the rescans.
    ''' </summary>
    Sub skapaantalspelobjekt()
        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = True
        Button4.Visible = True
        Button5.Visible = True
        Button6.Visible = True

        Button25.Visible = True
        Button26.Visible = True
        Button27.Visible = True
        Button28.Visible = True
        Button29.Visible = True
        Button30.Visible = True

        Button40.Visible = True
        Button41.Visible = True
        Button42.Visible = True
        Button43.Visible = True
        Button44.Visible = True
        Button45.Visible = True

        Button55.Visible = True
        Button56.Visible = True
        Button57.Visible = True
        Button58.Visible = True
        Button59.Visible = True
        Button60.Visible = True

        Button70.Visible = True
        Button71.Visible = True
        Button72.Visible = True
        Button73.Visible = True
        Button74.Visible = True
        Button75.Visible = True
        Button76.Visible = True
        Button77.Visible = True

        ' The thresholds are separate Ifs, not ElseIf, so a small spelobjekt falls through every
        ' test that applies and the hides add up.
        If spelobjekt < 14 Then
            Button6.Visible = False
            Button25.Visible = False
            Button40.Visible = False
            Button55.Visible = False
            Button77.Visible = False
        End If
        ' The 1X2 row has its own steps: count 7 goes below 14, count 6 below 12, count 5 below 10
        ' and count 4 below 8. The other four rows lose counts 5, 4 and 3 at 14, 11 and 8.
        If spelobjekt < 12 Then
            Button76.Visible = False
        End If
        If spelobjekt < 11 Then
            Button5.Visible = False
            Button26.Visible = False
            Button41.Visible = False
            Button56.Visible = False
            Button76.Visible = False
        End If
        If spelobjekt < 10 Then
            Button75.Visible = False
        End If
        ' This is the lowest test, so counts 0 to 2, or 0 to 3 in the 1X2 row, stay visible for
        ' any value of spelobjekt.
        If spelobjekt < 8 Then
            Button4.Visible = False
            Button27.Visible = False
            Button42.Visible = False
            Button57.Visible = False
            Button74.Visible = False
        End If
    End Sub





    ''' <summary>
    ''' Rebuilds filter(13) from scratch. It is cleared first and set again if any index 0 to 14 of
    ''' antalettor_dubletter_grundram is True, so turning off the last Gold button in the row turns
    ''' the filter off. The scan reaches index 14 although this row's buttons only write 0 to 5, so
    ''' the array needs at least 15 entries.
    ''' </summary>
    Sub check_antal_ettor_dubletter_grundram()

        Dim i As Integer
        filter(13) = False

        For i = 0 To 14
            If antalettor_dubletter_grundram(i) = True Then
                filter(13) = True

            End If
        Next
        ' Runs after the flag is settled, so the shared colour check sees this row's new state.
        check_knappar_farg()
    End Sub
    ''' <summary>
    ''' Same rescan as the ettor row, but it drives filter(14) from antalkryss_dubletter_grundram.
    ''' </summary>
    Sub check_antal_kryss_dubletter_grundram()

        Dim i As Integer
        filter(14) = False

        For i = 0 To 14
            If antalkryss_dubletter_grundram(i) = True Then
                filter(14) = True

            End If
        Next
        check_knappar_farg()
    End Sub
    ''' <summary>
    ''' Same rescan, driving filter(15) from antaltvaor_dubletter_grundram.
    ''' </summary>
    Sub check_antal_tvaor_dubletter_grundram()

        Dim i As Integer
        filter(15) = False

        For i = 0 To 14
            If antaltvaor_dubletter_grundram(i) = True Then
                filter(15) = True

            End If
        Next
        check_knappar_farg()
    End Sub
    ''' <summary>
    ''' Same rescan, driving filter(26) from antal_ekt_dubletter_grundram, the row under the
    ''' Dubbletter 1/X/2 label on Panel4.
    ''' </summary>
    Sub check_antal_ekt_dubletter_grundram()

        Dim i As Integer
        filter(26) = False

        For i = 0 To 14
            If antal_ekt_dubletter_grundram(i) = True Then
                filter(26) = True

            End If
        Next
        check_knappar_farg()
    End Sub

    ''' <summary>
    ''' Drives filter(27) from antal_1x2_dubletter_grundram. Its buttons write indexes 0 to 7, which
    ''' stay inside the 0 to 14 scan.
    ''' </summary>
    Sub check_antal_1x2_dubletter_grundram()

        Dim i As Integer
        filter(27) = False

        For i = 0 To 14
            If antal_1x2_dubletter_grundram(i) = True Then
                filter(27) = True

            End If
        Next
        check_knappar_farg()
    End Sub

    ''' <summary>
    ''' Form6.Button5 is Gold while any of the five duplicate filters is on and WhiteSmoke when all
    ''' five are off; no other filter entry is consulted. Example: with only Button3 Gold,
    ''' filter(13) is True, so Gold. Clicking Button3 again clears filter(13), and with the other
    ''' four entries off the result is WhiteSmoke.
    ''' </summary>
    Sub check_knappar_farg()
        If filter(13) = True Or filter(14) = True Or filter(15) = True Or filter(26) = True Or filter(27) = True Then
            Form6.Button5.BackColor = Color.Gold
        Else
            Form6.Button5.BackColor = Color.WhiteSmoke
        End If
        ' Both done flags drop on every change, including one that turns a setting off, so any
        ' click on this screen marks an earlier reduction as no longer current.
        grundramsreduceringklar = False
        utgangsramsreduceringklar = False
        ' Runs on every call, so a PictureBox6 click reaches it five times, once per row.
        Form2.Stoppared()
    End Sub

    ''' <summary>
    ''' Each button flips the slot whose index equals its caption, here count 0 of the ettor row:
    ''' False becomes True with Gold, and True becomes False with White. On this form the colour and
    ''' the slot always change together, which keeps them matching while the form is open.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If antalettor_dubletter_grundram(0) = False Then
            antalettor_dubletter_grundram(0) = True
            Button1.BackColor = Color.Gold
        Else
            antalettor_dubletter_grundram(0) = False
            Button1.BackColor = Color.White
        End If
        ' The rescan, not the branch above, decides filter(13), because other slots in the row may
        ' still be True.
        check_antal_ettor_dubletter_grundram()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If antalettor_dubletter_grundram(1) = False Then
            antalettor_dubletter_grundram(1) = True
            Button2.BackColor = Color.Gold
        Else
            antalettor_dubletter_grundram(1) = False
            Button2.BackColor = Color.White
        End If
        check_antal_ettor_dubletter_grundram()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If antalettor_dubletter_grundram(2) = False Then
            antalettor_dubletter_grundram(2) = True
            Button3.BackColor = Color.Gold
        Else
            antalettor_dubletter_grundram(2) = False
            Button3.BackColor = Color.White
        End If
        check_antal_ettor_dubletter_grundram()
    End Sub

    ''' <summary>
    ''' Count 3, hidden by skapaantalspelobjekt when spelobjekt is below 8.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If antalettor_dubletter_grundram(3) = False Then
            antalettor_dubletter_grundram(3) = True
            Button4.BackColor = Color.Gold
        Else
            antalettor_dubletter_grundram(3) = False
            Button4.BackColor = Color.White
        End If
        check_antal_ettor_dubletter_grundram()
    End Sub

    ''' <summary>
    ''' Count 4, hidden when spelobjekt is below 11.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If antalettor_dubletter_grundram(4) = False Then
            antalettor_dubletter_grundram(4) = True
            Button5.BackColor = Color.Gold
        Else
            antalettor_dubletter_grundram(4) = False
            Button5.BackColor = Color.White
        End If
        check_antal_ettor_dubletter_grundram()
    End Sub

    ''' <summary>
    ''' Count 5, hidden when spelobjekt is below 14.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If antalettor_dubletter_grundram(5) = False Then
            antalettor_dubletter_grundram(5) = True
            Button6.BackColor = Color.Gold
        Else
            antalettor_dubletter_grundram(5) = False
            Button6.BackColor = Color.White
        End If
        check_antal_ettor_dubletter_grundram()
    End Sub

    '///////////////////////////////////////////////////////////////////////////////////////////

    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        ' The kryss row is wired in reverse order: Button30 is count 0 and Button25 is count 5,
        ' matching their places from x 172 to x 342 on Panel2.
        If antalkryss_dubletter_grundram(0) = False Then
            antalkryss_dubletter_grundram(0) = True
            Button30.BackColor = Color.Gold
        Else
            antalkryss_dubletter_grundram(0) = False
            Button30.BackColor = Color.White
        End If
        ' The rescan sets filter(14) from the whole array, then reaches the shared colour check.
        check_antal_kryss_dubletter_grundram()
    End Sub

    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        If antalkryss_dubletter_grundram(1) = False Then
            antalkryss_dubletter_grundram(1) = True
            Button29.BackColor = Color.Gold
        Else
            antalkryss_dubletter_grundram(1) = False
            Button29.BackColor = Color.White
        End If
        check_antal_kryss_dubletter_grundram()
    End Sub

    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        If antalkryss_dubletter_grundram(2) = False Then
            antalkryss_dubletter_grundram(2) = True
            Button28.BackColor = Color.Gold
        Else
            antalkryss_dubletter_grundram(2) = False
            Button28.BackColor = Color.White
        End If
        check_antal_kryss_dubletter_grundram()
    End Sub

    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        If antalkryss_dubletter_grundram(3) = False Then
            antalkryss_dubletter_grundram(3) = True
            Button27.BackColor = Color.Gold
        Else
            antalkryss_dubletter_grundram(3) = False
            Button27.BackColor = Color.White
        End If
        check_antal_kryss_dubletter_grundram()
    End Sub

    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        If antalkryss_dubletter_grundram(4) = False Then
            antalkryss_dubletter_grundram(4) = True
            Button26.BackColor = Color.Gold
        Else
            antalkryss_dubletter_grundram(4) = False
            Button26.BackColor = Color.White
        End If
        check_antal_kryss_dubletter_grundram()
    End Sub

    ''' <summary>
    ''' Count 5 of the kryss row, hidden when spelobjekt is below 14, as Button6 is in the ettor
    ''' row.
    ''' </summary>
    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        If antalkryss_dubletter_grundram(5) = False Then
            antalkryss_dubletter_grundram(5) = True
            Button25.BackColor = Color.Gold
        Else
            antalkryss_dubletter_grundram(5) = False
            Button25.BackColor = Color.White
        End If
        check_antal_kryss_dubletter_grundram()
    End Sub
    '///////////////////////////////////////////////////////////////////////////////////////////
    Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.Click
        ' In the tvaor row Button45 holds count 0 and Button40 count 5, the same reversed order as
        ' the kryss row.
        If antaltvaor_dubletter_grundram(0) = False Then
            antaltvaor_dubletter_grundram(0) = True
            Button45.BackColor = Color.Gold
        Else
            antaltvaor_dubletter_grundram(0) = False
            Button45.BackColor = Color.White
        End If
        check_antal_tvaor_dubletter_grundram()
    End Sub

    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
        If antaltvaor_dubletter_grundram(1) = False Then
            antaltvaor_dubletter_grundram(1) = True
            Button44.BackColor = Color.Gold
        Else
            antaltvaor_dubletter_grundram(1) = False
            Button44.BackColor = Color.White
        End If
        check_antal_tvaor_dubletter_grundram()
    End Sub

    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click
        If antaltvaor_dubletter_grundram(2) = False Then
            antaltvaor_dubletter_grundram(2) = True
            Button43.BackColor = Color.Gold
        Else
            antaltvaor_dubletter_grundram(2) = False
            Button43.BackColor = Color.White
        End If
        check_antal_tvaor_dubletter_grundram()
    End Sub

    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click
        If antaltvaor_dubletter_grundram(3) = False Then
            antaltvaor_dubletter_grundram(3) = True
            Button42.BackColor = Color.Gold
        Else
            antaltvaor_dubletter_grundram(3) = False
            Button42.BackColor = Color.White
        End If
        check_antal_tvaor_dubletter_grundram()
    End Sub

    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click
        If antaltvaor_dubletter_grundram(4) = False Then
            antaltvaor_dubletter_grundram(4) = True
            Button41.BackColor = Color.Gold
        Else
            antaltvaor_dubletter_grundram(4) = False
            Button41.BackColor = Color.White
        End If
        check_antal_tvaor_dubletter_grundram()
    End Sub

    ''' <summary>
    ''' Count 5 of the tvaor row, hidden when spelobjekt is below 14.
    ''' </summary>
    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click
        If antaltvaor_dubletter_grundram(5) = False Then
            antaltvaor_dubletter_grundram(5) = True
            Button40.BackColor = Color.Gold
        Else
            antaltvaor_dubletter_grundram(5) = False
            Button40.BackColor = Color.White
        End If
        check_antal_tvaor_dubletter_grundram()
    End Sub
    '///////////////////////////////////////////////////////////////////////////////////////////
    Private Sub Button60_Click(sender As Object, e As EventArgs) Handles Button60.Click
        ' In the antal_ekt row Button60 holds count 0 and Button55 count 5. This row sits on
        ' Panel4, the lowest panel on the form.
        If antal_ekt_dubletter_grundram(0) = False Then
            antal_ekt_dubletter_grundram(0) = True
            Button60.BackColor = Color.Gold
        Else
            antal_ekt_dubletter_grundram(0) = False
            Button60.BackColor = Color.White
        End If
        check_antal_ekt_dubletter_grundram()
    End Sub

    Private Sub Button59_Click(sender As Object, e As EventArgs) Handles Button59.Click
        If antal_ekt_dubletter_grundram(1) = False Then
            antal_ekt_dubletter_grundram(1) = True
            Button59.BackColor = Color.Gold
        Else
            antal_ekt_dubletter_grundram(1) = False
            Button59.BackColor = Color.White
        End If
        check_antal_ekt_dubletter_grundram()
    End Sub

    Private Sub Button58_Click(sender As Object, e As EventArgs) Handles Button58.Click
        If antal_ekt_dubletter_grundram(2) = False Then
            antal_ekt_dubletter_grundram(2) = True
            Button58.BackColor = Color.Gold
        Else
            antal_ekt_dubletter_grundram(2) = False
            Button58.BackColor = Color.White
        End If
        check_antal_ekt_dubletter_grundram()
    End Sub

    Private Sub Button57_Click(sender As Object, e As EventArgs) Handles Button57.Click
        If antal_ekt_dubletter_grundram(3) = False Then
            antal_ekt_dubletter_grundram(3) = True
            Button57.BackColor = Color.Gold
        Else
            antal_ekt_dubletter_grundram(3) = False
            Button57.BackColor = Color.White
        End If
        check_antal_ekt_dubletter_grundram()
    End Sub

    Private Sub Button56_Click(sender As Object, e As EventArgs) Handles Button56.Click
        If antal_ekt_dubletter_grundram(4) = False Then
            antal_ekt_dubletter_grundram(4) = True
            Button56.BackColor = Color.Gold
        Else
            antal_ekt_dubletter_grundram(4) = False
            Button56.BackColor = Color.White
        End If
        check_antal_ekt_dubletter_grundram()
    End Sub

    Private Sub Button55_Click(sender As Object, e As EventArgs) Handles Button55.Click
        If antal_ekt_dubletter_grundram(5) = False Then
            antal_ekt_dubletter_grundram(5) = True
            Button55.BackColor = Color.Gold
        Else
            antal_ekt_dubletter_grundram(5) = False
            Button55.BackColor = Color.White
        End If
        ' The rescan sets filter(26), then reaches the shared colour check.
        check_antal_ekt_dubletter_grundram()
    End Sub

    '///////////////////////////////////////////////////////////////////////////////////////////
    Private Sub Button70_Click(sender As Object, e As EventArgs) Handles Button70.Click
        ' The 1X2 row runs forward, from Button70 as count 0 to Button77 as count 7, so it has two
        ' more slots than the other rows.
        If antal_1x2_dubletter_grundram(0) = False Then
            antal_1x2_dubletter_grundram(0) = True
            Button70.BackColor = Color.Gold
        Else
            antal_1x2_dubletter_grundram(0) = False
            Button70.BackColor = Color.White
        End If
        check_antal_1x2_dubletter_grundram()
    End Sub

    Private Sub Button71_Click(sender As Object, e As EventArgs) Handles Button71.Click
        If antal_1x2_dubletter_grundram(1) = False Then
            antal_1x2_dubletter_grundram(1) = True
            Button71.BackColor = Color.Gold
        Else
            antal_1x2_dubletter_grundram(1) = False
            Button71.BackColor = Color.White
        End If
        check_antal_1x2_dubletter_grundram()
    End Sub

    Private Sub Button72_Click(sender As Object, e As EventArgs) Handles Button72.Click
        If antal_1x2_dubletter_grundram(2) = False Then
            antal_1x2_dubletter_grundram(2) = True
            Button72.BackColor = Color.Gold
        Else
            antal_1x2_dubletter_grundram(2) = False
            Button72.BackColor = Color.White
        End If
        check_antal_1x2_dubletter_grundram()
    End Sub

    Private Sub Button73_Click(sender As Object, e As EventArgs) Handles Button73.Click
        If antal_1x2_dubletter_grundram(3) = False Then
            antal_1x2_dubletter_grundram(3) = True
            Button73.BackColor = Color.Gold
        Else
            antal_1x2_dubletter_grundram(3) = False
            Button73.BackColor = Color.White
        End If
        check_antal_1x2_dubletter_grundram()
    End Sub

    Private Sub Button74_Click(sender As Object, e As EventArgs) Handles Button74.Click
        If antal_1x2_dubletter_grundram(4) = False Then
            antal_1x2_dubletter_grundram(4) = True
            Button74.BackColor = Color.Gold
        Else
            antal_1x2_dubletter_grundram(4) = False
            Button74.BackColor = Color.White
        End If
        check_antal_1x2_dubletter_grundram()
    End Sub

    Private Sub Button75_Click(sender As Object, e As EventArgs) Handles Button75.Click
        ' Count 5 of the 1X2 row, hidden when spelobjekt is below 10.
        If antal_1x2_dubletter_grundram(5) = False Then
            antal_1x2_dubletter_grundram(5) = True
            Button75.BackColor = Color.Gold
        Else
            antal_1x2_dubletter_grundram(5) = False
            Button75.BackColor = Color.White
        End If
        check_antal_1x2_dubletter_grundram()
    End Sub

    Private Sub Button76_Click(sender As Object, e As EventArgs) Handles Button76.Click
        ' Count 6, hidden when spelobjekt is below 12.
        If antal_1x2_dubletter_grundram(6) = False Then
            antal_1x2_dubletter_grundram(6) = True
            Button76.BackColor = Color.Gold
        Else
            antal_1x2_dubletter_grundram(6) = False
            Button76.BackColor = Color.White
        End If
        check_antal_1x2_dubletter_grundram()
    End Sub

    Private Sub Button77_Click(sender As Object, e As EventArgs) Handles Button77.Click
        ' Count 7, hidden when spelobjekt is below 14.
        If antal_1x2_dubletter_grundram(7) = False Then
            antal_1x2_dubletter_grundram(7) = True
            Button77.BackColor = Color.Gold
        Else
            antal_1x2_dubletter_grundram(7) = False
            Button77.BackColor = Color.White
        End If
        check_antal_1x2_dubletter_grundram()
    End Sub

    ''' <summary>
    ''' Empty handler, so the panel paints with default handling only.
    ''' </summary>
    Private Sub Panel4_Paint(sender As Object, e As PaintEventArgs) Handles Panel4.Paint

    End Sub

    ''' <summary>
    ''' Empty handler, so opening the form neither calls skapaantalspelobjekt nor repaints buttons
    ''' from the arrays. Button colours start White as set in the designer.
    ''' </summary>
    Private Sub Form14_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Clears the ettor row: slots 0 to 5 go False and all six buttons turn White. A single rescan
    ''' then turns filter(13) off, unless a True sits at an index from 6 to 14.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Dim i As Integer
        For i = 0 To 5
            antalettor_dubletter_grundram(i) = False
        Next
        Button1.BackColor = Color.White
        Button2.BackColor = Color.White
        Button3.BackColor = Color.White
        Button4.BackColor = Color.White
        Button5.BackColor = Color.White
        Button6.BackColor = Color.White
        check_antal_ettor_dubletter_grundram()
    End Sub
    ''' <summary>
    ''' Clears the kryss row the same way. The rescan turns filter(14) off and still clears both
    ''' done flags, even if the row was already empty.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Dim i As Integer
        For i = 0 To 5
            antalkryss_dubletter_grundram(i) = False
        Next
        Button30.BackColor = Color.White
        Button29.BackColor = Color.White
        Button28.BackColor = Color.White
        Button27.BackColor = Color.White
        Button26.BackColor = Color.White
        Button25.BackColor = Color.White
        check_antal_kryss_dubletter_grundram()
    End Sub
    ''' <summary>
    ''' Clears the tvaor row and then rescans filter(15).
    ''' </summary>
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        Dim i As Integer
        For i = 0 To 5
            antaltvaor_dubletter_grundram(i) = False
        Next
        Button45.BackColor = Color.White
        Button44.BackColor = Color.White
        Button43.BackColor = Color.White
        Button42.BackColor = Color.White
        Button41.BackColor = Color.White
        Button40.BackColor = Color.White
        check_antal_tvaor_dubletter_grundram()
    End Sub
    ''' <summary>
    ''' PictureBox4 sits beside the 1X2 row on Panel9 and clears eight slots, 0 to 7, instead of the
    ''' six in the other rows.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        Dim i As Integer
        For i = 0 To 7
            antal_1x2_dubletter_grundram(i) = False
        Next
        Button70.BackColor = Color.White
        Button71.BackColor = Color.White
        Button72.BackColor = Color.White
        Button73.BackColor = Color.White
        Button74.BackColor = Color.White
        Button75.BackColor = Color.White
        Button76.BackColor = Color.White
        Button77.BackColor = Color.White
        check_antal_1x2_dubletter_grundram()
    End Sub
    ''' <summary>
    ''' PictureBox5 sits beside Panel4, the lowest panel, and clears antal_ekt_dubletter_grundram,
    ''' then rescans filter(26).
    ''' </summary>
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        Dim i As Integer
        For i = 0 To 5
            antal_ekt_dubletter_grundram(i) = False
        Next
        Button60.BackColor = Color.White
        Button59.BackColor = Color.White
        Button58.BackColor = Color.White
        Button57.BackColor = Color.White
        Button56.BackColor = Color.White
        Button55.BackColor = Color.White
        check_antal_ekt_dubletter_grundram()
    End Sub
    ''' <summary>
    ''' Clears every row in the order ettor, kryss, tvaor, 1X2, ekt, with a rescan after each. Each
    ''' rescan ends in check_knappar_farg, so Form6.Button5 can stay Gold through the first steps
    ''' while later rows still hold a True. Only the final rescan decides the colour that stays.
    ''' </summary>
    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        Dim i As Integer
        For i = 0 To 5
            antalettor_dubletter_grundram(i) = False
        Next
        Button1.BackColor = Color.White
        Button2.BackColor = Color.White
        Button3.BackColor = Color.White
        Button4.BackColor = Color.White
        Button5.BackColor = Color.White
        Button6.BackColor = Color.White
        check_antal_ettor_dubletter_grundram()
        For i = 0 To 5
            antalkryss_dubletter_grundram(i) = False
        Next
        Button30.BackColor = Color.White
        Button29.BackColor = Color.White
        Button28.BackColor = Color.White
        Button27.BackColor = Color.White
        Button26.BackColor = Color.White
        Button25.BackColor = Color.White
        check_antal_kryss_dubletter_grundram()
        For i = 0 To 5
            antaltvaor_dubletter_grundram(i) = False
        Next
        Button45.BackColor = Color.White
        Button44.BackColor = Color.White
        Button43.BackColor = Color.White
        Button42.BackColor = Color.White
        Button41.BackColor = Color.White
        Button40.BackColor = Color.White
        check_antal_tvaor_dubletter_grundram()
        ' The 1X2 row clears indexes 0 to 7 here, matching PictureBox4.
        For i = 0 To 7
            antal_1x2_dubletter_grundram(i) = False
        Next
        Button70.BackColor = Color.White
        Button71.BackColor = Color.White
        Button72.BackColor = Color.White
        Button73.BackColor = Color.White
        Button74.BackColor = Color.White
        Button75.BackColor = Color.White
        Button76.BackColor = Color.White
        Button77.BackColor = Color.White
        check_antal_1x2_dubletter_grundram()
        For i = 0 To 5
            antal_ekt_dubletter_grundram(i) = False
        Next
        Button60.BackColor = Color.White
        Button59.BackColor = Color.White
        Button58.BackColor = Color.White
        Button57.BackColor = Color.White
        Button56.BackColor = Color.White
        Button55.BackColor = Color.White
        ' After this last rescan all five filter entries are False when no index above the cleared
        ' ones is True, so the colour check settles on WhiteSmoke.
        check_antal_ekt_dubletter_grundram()

    End Sub
End Class
