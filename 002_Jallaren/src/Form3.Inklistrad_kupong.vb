Imports System.Data.OleDb
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Parses the pasted coupon into the shared per-match arrays and accepts only 8, 12 or 13
    ''' matches. It then loads the analysis windows, hides every window flagged active from an
    ''' earlier run, places the main windows at fixed positions and sets the probability and
    ''' licence-dependent button states. Any rejection exits before a window is loaded.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' For each match, i and o keep the index of that match's RADF and ODDS header lines. A
        ' zero in o means no ODDS header was found, so that match's odds stay zero.
        Dim i(13), o(13) As Integer
        Dim aktivkol As Byte
        aktivkupongnamn = "MGM Tipset"
        spelobjekt = 0


        ' An empty ID exits before any parsing. Only the coupon name and spelobjekt have been
        ' changed by this point.
        If TextBox3.Text = "" Then
            MsgBox("Du måste fylla i ID numret. Du hittar detta genom att trycka på knappen info för den kupong du valt", MsgBoxStyle.Exclamation, "Avsaknad av ID nr:")
            Exit Sub
        End If
        omgang = TextBox3.Text
        ' Val reads only the leading numeric part, so "4521x" gives 4521 and a non-numeric ID
        ' gives 0. omgang keeps the raw text.
        kupong_drawnr = Val(TextBox3.Text)
        Dim lines() As String = TextBox1.Lines

        ' Clears the odds and the ODDS indices first, so a match with no ODDS block cannot keep
        ' odds from an earlier coupon.
        For n As Integer = 1 To 13
            o(n) = 0
            Odds(n, 1) = 0
            Odds(n, 2) = 0
            Odds(n, 3) = 0
        Next


        ' Each match is expected as a home-team line, an away-team line and then a line starting
        ' with START. Later come a RADF header followed by three percentage lines and an ODDS
        ' header followed by three odds lines. The loop begins at index 1, and the team names are
        ' taken from the two lines above START.
        For g As Integer = 1 To lines.Length() - 1
            ' START is matched in any letter case because of UCase. Mid on a line shorter than
            ' five characters returns the shorter text and does not fail. The guard lets the count
            ' reach 14 at most, and 14 then fails the match-count check below.
            If UCase(Mid(lines(g), 1, 5)) = "START" And aktivkol < 14 And g >= 2 Then
                aktivkol = aktivkol + 1
                hemmalag(aktivkol) = lines(g - 2)
                bortalag(aktivkol) = lines(g - 1)
                matchstart(aktivkol) = lines(g)

            End If
            ' A RADF or ODDS header belongs to the most recent START seen. Headers must therefore
            ' come after their own match's START line, or they are stored under the previous
            ' match.
            If UCase(Mid(lines(g), 1, 4)) = "RADF" And aktivkol < 14 Then
                i(aktivkol) = g

            End If
            If UCase(Mid(lines(g), 1, 4)) = "ODDS" And aktivkol < 14 Then
                o(aktivkol) = g
            End If


        Next

        ' A count other than 8, 12 or 13 clears every per-match array for all 13 rows. This keeps
        ' a partly parsed coupon from staying in shared state before the exit.
        If aktivkol <> 13 And aktivkol <> 8 And aktivkol <> 12 Then
            For n As Integer = 1 To 13
                SFT(n, 1) = 0
                SFT(n, 2) = 0
                SFT(n, 3) = 0
                Odds(n, 1) = 0
                Odds(n, 2) = 0
                Odds(n, 3) = 0
                hemmalag(n) = ""
                bortalag(n) = ""
                matchstart(n) = ""
            Next
            MsgBox("Du kan endast spel på system med 8 eller 13 matcher. Din kupng du valt innehåller " & aktivkol & " matcher.", MsgBoxStyle.Exclamation, "fel antal matcher")
            Exit Sub
        End If
        ' Only the first aktivkol rows are filled, so on an 8-match coupon rows 9 to 13 keep
        ' whatever they held before.
        For msp1 As Integer = 1 To aktivkol
            If i(msp1) > 0 Then
                SFT(msp1, 1) = Val(lines(i(msp1) + 1))
                SFT(msp1, 2) = Val(lines(i(msp1) + 2))
                SFT(msp1, 3) = Val(lines(i(msp1) + 3))
                SFT(msp1, 2) = 100 - Val(lines(i(msp1) + 1)) - Val(lines(i(msp1) + 3))
            Else
                SFT(msp1, 1) = 0
                SFT(msp1, 2) = 0
                SFT(msp1, 3) = 0
            End If
            ' The odds text is converted to Double through implicit conversion, which uses the
            ' current culture's decimal separator. Multiplying and dividing by 10000 returns that
            ' numeric value, so "2.15" becomes 2.15.
            If o(msp1) > 0 Then Odds(msp1, 1) = lines(o(msp1) + 1) * 10000 / 10000
            If o(msp1) > 0 Then Odds(msp1, 2) = lines(o(msp1) + 2) * 10000 / 10000
            If o(msp1) > 0 Then Odds(msp1, 3) = lines(o(msp1) + 3) * 10000 / 10000
        Next
        ' TTT is cleared for all 13 rows whatever the match count, so no earlier selections carry
        ' into the new coupon.
        For gg As Integer = 1 To 13
            TTT(gg, 1) = 0
            TTT(gg, 2) = 0
            TTT(gg, 3) = 0
        Next
        ' spelobjekt receives the match count before the load routines run, so any of them that
        ' reads it sees the new coupon size.
        spelobjekt = aktivkol
        LADDAFORM4()
        ' Set after LADDAFORM4 so the label shows the new coupon number.
        Form4.Label1.Text = "Kupong nr: " & kupong_drawnr




        Laddaform5()
        Laddaform6()
        Laddaform7()
        Laddaform8()
        Laddaform9()
        Laddaform10()
        Laddaform11()
        Laddaform12()
        Laddaform13()
        Laddaform14()
        Laddaform15()
        Laddaform16()
        ' Form16 is loaded like the others but kept hidden. Its filters are refreshed later
        ' through laddagrundramsfilter and laddaugangsfilter.
        Form16.Hide()
        Laddaform17()
        ' The progress bar on Form71 is advanced in steps from 75 to 100. DoEvents lets it repaint
        ' between the long groups of load calls.
        Form71.ProgressBar1.Value = 75
        My.Application.DoEvents()
        Laddaform18()
        Laddaform19()
        Laddaform20()
        Laddaform21()
        Laddaform22()
        Laddaform23()
        Laddaform24()
        Form71.ProgressBar1.Value = 80
        My.Application.DoEvents()
        Laddaform25()
        Laddaform26()
        Laddaform27()
        Laddaform28()
        Laddaform29()
        Laddaform30()
        Laddaform31()
        Laddaform32()
        Form71.ProgressBar1.Value = 85
        My.Application.DoEvents()
        Laddaform33()
        Laddaform34()
        Laddaform35()
        Laddaform36()
        Laddaform37()
        Laddaform39()
        Form71.ProgressBar1.Value = 90
        My.Application.DoEvents()
        Laddaform40()
        Laddaform41()
        Laddaform52()
        Laddaform54()
        Laddaform55()
        Laddaform72()
        Laddaform73()
        Laddaform68()
        Laddaform70()
        Laddaform81()
        Laddaform82()
        LADDAFORM93()
        LADDAFORM94()
        Form71.ProgressBar1.Value = 100
        My.Application.DoEvents()

        Form71.Hide()

        ' Sets the progress window's label text after the window has been hidden.
        Form71.Label1.Text = "Sparar"


        ' Selects the first cell of Form7's grid. Item(0, 0) needs at least one row and one column
        ' to exist after loading.
        Form7.DataGridView1.CurrentCell = Form7.DataGridView1.Item(0, 0)
        ' Each window whose aktivtformular flag is set is hidden and its flag cleared, including
        ' this form at index 3. Indices without a check here, such as 4, 18, 40 and 72, stay as
        ' they are.
        If aktivtformular(3) = True Then
            aktivtformular(3) = False
            Me.Hide()

        End If
        If aktivtformular(8) = True Then
            aktivtformular(8) = False
            Form8.Hide()

        End If
        If aktivtformular(9) = True Then
            Form9.Hide()
            aktivtformular(9) = False

        End If
        If aktivtformular(10) = True Then
            Form10.Hide()
            aktivtformular(10) = False

        End If
        If aktivtformular(11) = True Then
            Form11.Hide()
            aktivtformular(11) = False

        End If
        If aktivtformular(12) = True Then
            Form12.Hide()
            aktivtformular(12) = False

        End If
        If aktivtformular(13) = True Then
            Form13.Hide()
            aktivtformular(13) = False

        End If
        If aktivtformular(14) = True Then
            Form14.Hide()
            aktivtformular(14) = False

        End If
        If aktivtformular(15) = True Then
            Form15.Hide()
            aktivtformular(15) = False

        End If
        If aktivtformular(16) = True Then
            Form16.Hide()
            aktivtformular(16) = False

        End If
        If aktivtformular(17) = True Then
            Form17.Hide()
            aktivtformular(17) = False

        End If

        If aktivtformular(19) = True Then
            aktivtformular(19) = False
            Form19.Hide()

        End If
        If aktivtformular(20) = True Then
            Form20.Hide()
            aktivtformular(20) = False

        End If
        If aktivtformular(21) = True Then
            Form21.Hide()
            aktivtformular(21) = False

        End If
        If aktivtformular(22) = True Then
            Form22.Hide()
            aktivtformular(22) = False

        End If
        If aktivtformular(23) = True Then
            aktivtformular(23) = False
            Form23.Hide()

        End If
        If aktivtformular(24) = True Then
            aktivtformular(24) = False
            Form24.Hide()

        End If
        If aktivtformular(25) = True Then
            Form25.Hide()
            aktivtformular(25) = False

        End If
        If aktivtformular(26) = True Then
            Form26.Hide()
            aktivtformular(26) = False

        End If
        If aktivtformular(27) = True Then
            aktivtformular(27) = False
            Form27.Hide()

        End If
        If aktivtformular(28) = True Then
            Form28.Hide()
            aktivtformular(28) = False

        End If
        If aktivtformular(29) = True Then
            aktivtformular(29) = False
            Form29.Hide()

        End If
        If aktivtformular(30) = True Then
            Form30.Hide()
            aktivtformular(30) = False

        End If
        If aktivtformular(31) = True Then
            Form31.Hide()
            aktivtformular(31) = False

        End If
        If aktivtformular(32) = True Then
            Form32.Hide()
            aktivtformular(32) = False

        End If
        If aktivtformular(33) = True Then
            Form33.Hide()
            aktivtformular(33) = False

        End If
        If aktivtformular(34) = True Then
            Form34.Hide()
            aktivtformular(34) = False

        End If
        If aktivtformular(35) = True Then
            Form35.Hide()
            aktivtformular(35) = False

        End If
        If aktivtformular(36) = True Then
            Form36.Hide()
            aktivtformular(36) = False

        End If
        If aktivtformular(37) = True Then
            Form37.Hide()
            aktivtformular(37) = False

        End If

        If aktivtformular(39) = True Then
            Form39.Hide()
            aktivtformular(39) = False

        End If

        If aktivtformular(41) = True Then
            Form41.Hide()
            aktivtformular(41) = False

        End If
        If aktivtformular(42) = True Then
            Form42.Hide()
            aktivtformular(42) = False

        End If
        If aktivtformular(43) = True Then
            Form43.Hide()
            aktivtformular(43) = False

        End If
        If aktivtformular(44) = True Then
            Form44.Hide()
            aktivtformular(44) = False

        End If
        If aktivtformular(45) = True Then
            Form45.Hide()
            aktivtformular(45) = False

        End If
        If aktivtformular(46) = True Then
            Form46.Hide()
            aktivtformular(46) = False

        End If
        If aktivtformular(47) = True Then
            aktivtformular(47) = False
            Form47.Hide()

        End If
        If aktivtformular(48) = True Then
            Form48.Hide()
            aktivtformular(48) = False

        End If
        If aktivtformular(49) = True Then
            Form49.Hide()
            aktivtformular(49) = False

        End If
        If aktivtformular(50) = True Then
            aktivtformular(50) = False
            Form50.Hide()

        End If
        If aktivtformular(51) = True Then
            Form51.Hide()
            aktivtformular(51) = False

        End If
        If aktivtformular(52) = True Then
            aktivtformular(52) = False
            Form52.Hide()

        End If
        If aktivtformular(53) = True Then
            Form53.Hide()
            aktivtformular(53) = False

        End If
        If aktivtformular(54) = True Then
            Form54.Hide()
            aktivtformular(54) = False

        End If
        If aktivtformular(55) = True Then
            aktivtformular(55) = False
            Form55.Hide()

        End If
        If aktivtformular(56) = True Then
            aktivtformular(56) = False
            Form56.Hide()

        End If
        If aktivtformular(57) = True Then
            aktivtformular(57) = False
            Form57.Hide()

        End If
        If aktivtformular(58) = True Then
            aktivtformular(58) = False
            Form58.Hide()

        End If
        If aktivtformular(59) = True Then
            aktivtformular(59) = False
            Form59.Hide()

        End If
        If aktivtformular(60) = True Then
            aktivtformular(60) = False
            Form60.Hide()

        End If
        If aktivtformular(61) = True Then
            aktivtformular(61) = False
            Form61.Hide()

        End If
        If aktivtformular(62) = True Then
            aktivtformular(62) = False
            Form62.Hide()

        End If
        If aktivtformular(63) = True Then
            aktivtformular(63) = False
            Form63.Hide()

        End If
        If aktivtformular(64) = True Then
            aktivtformular(64) = False
            Form64.Hide()

        End If
        If aktivtformular(65) = True Then
            Form65.Hide()
            aktivtformular(65) = False

        End If
        If aktivtformular(66) = True Then
            aktivtformular(66) = False
            Form66.Hide()

        End If
        If aktivtformular(71) = True Then
            aktivtformular(71) = False
            Form71.Hide()

        End If
        ' formular72 stays False while windows are hidden and is set back to True just before
        ' Form72 is shown again.
        formular72 = False
        If aktivtformular(70) = True Then
            aktivtformular(70) = False
            Form70.Hide()

        End If
        If aktivtformular(73) = True Then
            aktivtformular(73) = False
            Form73.Hide()

        End If
        If aktivtformular(76) = True Then
            aktivtformular(76) = False
            Form76.Hide()

        End If
        If aktivtformular(77) = True Then
            aktivtformular(77) = False
            Form77.Hide()

        End If

        If aktivtformular(19) = True Then
            aktivtformular(19) = False
            Form19.Hide()

        End If
        If aktivtformular(81) = True Then
            aktivtformular(81) = False
            Form81.Hide()

        End If

        ' Fixed pixel layout with two columns. At Left 140 are Form4 (Top 0), Form5 (Top 347) and
        ' Form6 (Top 876). At Left 917 are Form7 (Top 0) and Form18 (Top 876).
        Form4.Top = 0
        Form4.Left = 140
        Form5.Top = 347
        Form5.Left = 140
        Form5.Show()
        Form6.Top = 876
        Form6.Left = 140
        Form6.Show()
        Form7.Top = 0
        Form7.Left = 917
        Form7.Show()
        Form18.Top = 876
        Form18.Left = 917
        Form18.Show()

        formular72 = True
        Form72.Show()
        Form4.Height = 350
        Form4.Width = 778
        Form4.Show()
        ' All coupon logos are hidden first and then at most one is shown, chosen by coupon name.
        ' The three TOPPTIPSET variants share PictureBox3, and PictureBox5 is never shown here.
        Form4.PictureBox1.Visible = False
        Form4.PictureBox2.Visible = False
        Form4.PictureBox3.Visible = False
        Form4.PictureBox4.Visible = False
        Form4.PictureBox5.Visible = False
        If aktivkupongnamn = "STRYKTIPSET" Then
            Form4.PictureBox2.Visible = True
        End If
        If aktivkupongnamn = "EUROPATIPSET" Then
            Form4.PictureBox1.Visible = True
        End If
        If aktivkupongnamn = "TOPPTIPSET" Then
            Form4.PictureBox3.Visible = True
        End If
        If aktivkupongnamn = "TOPPTIPSETSTRYK" Then
            Form4.PictureBox3.Visible = True
        End If

        If aktivkupongnamn = "TOPPTIPSETEUROPA" Then
            Form4.PictureBox3.Visible = True
        End If
        If aktivkupongnamn = "POWERPLAY" Then
            Form4.PictureBox4.Visible = True
        End If
        ' Marks the windows shown by this click as active, so the next successful click hides them
        ' through the checks above.
        aktivtformular(3) = True
        aktivtformular(4) = True
        aktivtformular(5) = True
        aktivtformular(6) = True
        aktivtformular(7) = True

        aktivtformular(18) = True
        aktivtformular(40) = True
        aktivtformular(72) = True
        ' These two calls come after spelobjekt is set, so they see the new match count.
        Form40.skapaantalspelobjekt()
        Form5.Skapaantalspelobjekt()
        ' Sets the initial button colours. The flag block further down assigns these colours again
        ' after the probability routines have run.
        If sannolikhet_aktiverat = False Then
            Form6.Button27.BackColor = Color.White
        End If
        If sannolikhet_aktiverat = False Then
            Form95.Button1.BackColor = Color.White
        End If
        Form16.laddagrundramsfilter()
        Form16.laddaugangsfilter()
        DataGridView1.Enabled = True
        Form71.Hide()
        ' Only these three coupon names build probabilities. Any other name, including the value
        ' assigned at the start of this method unless a load routine changes it, builds none.
        If aktivkupongnamn = "TOPPTIPSET" Then
            skapa_sannolikhetertopptipset()
        End If


        If aktivkupongnamn = "STRYKTIPSET" Then
            skapa_sannolikheterstryktipset()
        End If

        If aktivkupongnamn = "EUROPATIPSET" Then
            skapa_sannolikhetereuropatipset()
        End If


        ' filter(141) and both button colours follow sannolikhet_aktiverat, which is read after
        ' the probability routines. Gold with the text Aktiverad means on; white with Inaktiverad
        ' means off.
        If sannolikhet_aktiverat = True Then
            Form95.Button1.Text = "Aktiverad"
            Form95.Button1.BackColor = Color.Gold
            filter(141) = True
            Form6.Button27.BackColor = Color.Gold
        Else
            Form95.Button1.BackColor = Color.White
            filter(141) = False
            Form6.Button27.BackColor = Color.White

            Form95.Button1.Text = "Inaktiverad"
        End If
        Form2.Stoppared()
        ' The button is enabled first and then emptied and disabled for licence values 2, 3 and 4.
        ' Every other licence value leaves it usable.
        Form6.Button27.Enabled = True
        If licensen = "2" Or licensen = "3" Or licensen = "4" Then
            Form6.Button27.Text = ""
            Form6.Button27.Enabled = False

        End If

    End Sub
End Class
