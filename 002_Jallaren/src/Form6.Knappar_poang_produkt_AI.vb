Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the table editor (Form77) for the basic system. Every other open window is hidden
    ''' first. Then both product lists are filled, product 1 is selected, its limits are loaded and
    ''' its table and graph are drawn.
    ''' </summary>
    Private Sub Button30_Click(sender As System.Object, e As System.EventArgs) Handles Button30.Click
        knapptryck = True
        Button1.ForeColor = Color.DarkRed
        Button1.Font = New Font(Button1.Font, FontStyle.Bold)
        ' Each line hides a window only if its aktivtformular flag is set, then clears that flag.
        ' This keeps the flags matching what is on screen, because other handlers use them to
        ' decide what to hide.
        If aktivtformular(5) Then Form5.Hide() : aktivtformular(5) = False
        If aktivtformular(9) Then Form9.Hide() : aktivtformular(9) = False
        If aktivtformular(10) Then Form10.Hide() : aktivtformular(10) = False
        If aktivtformular(11) Then Form11.Hide() : aktivtformular(11) = False
        If aktivtformular(12) Then Form12.Hide() : aktivtformular(12) = False
        If aktivtformular(13) Then Form13.Hide() : aktivtformular(13) = False
        If aktivtformular(14) Then Form14.Hide() : aktivtformular(14) = False
        If aktivtformular(15) Then Form15.Hide() : aktivtformular(15) = False
        If aktivtformular(16) Then Form16.Hide() : aktivtformular(16) = False
        If aktivtformular(17) Then Form17.Hide() : aktivtformular(17) = False

        If aktivtformular(19) Then Form19.Hide() : aktivtformular(19) = False
        If aktivtformular(20) Then Form20.Hide() : aktivtformular(20) = False
        If aktivtformular(21) Then Form21.Hide() : aktivtformular(21) = False
        If aktivtformular(22) Then Form22.Hide() : aktivtformular(22) = False
        If aktivtformular(23) Then aktivtformular(23) = False : Form23.Hide()
        If aktivtformular(24) Then aktivtformular(24) = False : Form24.Hide()
        If aktivtformular(25) Then Form25.Hide() : aktivtformular(25) = False
        If aktivtformular(26) Then Form26.Hide() : aktivtformular(26) = False
        If aktivtformular(27) Then aktivtformular(27) = False : Form27.Hide()
        If aktivtformular(28) Then Form28.Hide() : aktivtformular(28) = False
        If aktivtformular(29) Then aktivtformular(29) = False : Form29.Hide()
        If aktivtformular(30) Then aktivtformular(30) = False : Form30.Hide()
        If aktivtformular(31) Then Form31.Hide() : aktivtformular(31) = False
        If aktivtformular(32) Then Form32.Hide() : aktivtformular(32) = False
        If aktivtformular(33) Then Form33.Hide() : aktivtformular(33) = False
        If aktivtformular(34) Then Form34.Hide() : aktivtformular(34) = False
        If aktivtformular(35) Then Form35.Hide() : aktivtformular(35) = False
        If aktivtformular(36) Then Form36.Hide() : aktivtformular(36) = False
        If aktivtformular(37) Then Form37.Hide() : aktivtformular(37) = False

        If aktivtformular(39) Then Form39.Hide() : aktivtformular(39) = False
        If aktivtformular(73) Then Form73.Hide() : aktivtformular(73) = False
        If aktivtformular(95) Then aktivtformular(95) = False : Form95.Hide()

        ' The position is set along with Visible, so Form77 always appears at the same place
        ' beside this form.
        Form77.Top = 347
        Form77.Visible = True
        Form77.Left = 140
        ' Both lists are cleared before they are refilled, so pressing the button again does not
        ' add each entry twice.
        Form77.ComboBox1.Items.Clear()
        Form77.ComboBox2.Items.Clear()
        ' skapaantalspelobjekt is called after the lists are cleared but before they are refilled.
        Form77.skapaantalspelobjekt()
        ' Walks the 55 slots of tabell_text_konvertering and skips any slot whose text is empty.
        ' Both combo boxes get the same entries in the same order, so an index means the same
        ' product in either list.
        For i = 1 To 55
            If Mid(tabell_text_konvertering(i), 1, 1) <> "" Then
                Form77.ComboBox1.Items.Add(tabell_text_konvertering(i))
                Form77.ComboBox2.Items.Add(tabell_text_konvertering(i))
            End If
        Next
        ' Setting flag 77 lets the Button27 handler later hide this editor again.
        aktivtformular(77) = True
        Form77.Show()

        ' Makes product 1 the active product. The text, limit and table calls below all read
        ' values for this index, so it must be set first.
        antal_produkt_aktiv_tabell_grundram = 1
        ' The combo texts show the two saved choices for product 1. They are set after the items
        ' are added.
        Form77.ComboBox1.Text = textbox_produkt_grundram(1, 1)
        Form77.ComboBox2.Text = textbox_produkt_grundram(1, 2)
        ' check_tabell_visa runs after both combo texts are set.
        Form77.check_tabell_visa()

        ' TextBox49 shows the maximum and TextBox48 the minimum for the active product index set
        ' just above.
        Form77.TextBox49.Text = etabell_max_sft_produkt_grundrgam(antal_produkt_aktiv_tabell_grundram)
        Form77.TextBox48.Text = etabell_min_sft_produkt_grundrgam(antal_produkt_aktiv_tabell_grundram)

        Form77.Label35.Text = "Tabell A"
        Form77.visa_vita_tabellen()
        Form77.Button117.BackColor = Color.Gold
        Form77.Ritagraf()

    End Sub

    ''' <summary>
    ''' Opens the statistical chance window (Form95). It stops early on a restricted licence or if
    ''' any match still has an unfilled outcome. Otherwise it sets up the coupon-specific labels and
    ''' ranges, hides the other windows and loads the saved lower and upper limits into the
    ''' controls.
    ''' </summary>
    Private Sub Button27_Click(sender As System.Object, e As System.EventArgs) Handles Button27.Click
        ' Licence values "2", "3" and "4" disable this button and all of Form95, and nothing more
        ' happens. Any other value goes on to the match check.
        If licensen = "2" Or licensen = "3" Or licensen = "4" Then
            Button27.Enabled = False
            Form95.Panel2.Enabled = False
            Form95.Enabled = False
            Exit Sub
        Else

            ' Counts the outcome cells marked "0" across all matches, three per match. With 13
            ' matches the count is at most 39, so a Byte holds it.
            Dim aktivspelobjekt As Byte
            For i = 1 To spelobjekt
                If TTT(i, 1) = "0" Then aktivspelobjekt = aktivspelobjekt + 1
                If TTT(i, 2) = "0" Then aktivspelobjekt = aktivspelobjekt + 1
                If TTT(i, 3) = "0" Then aktivspelobjekt = aktivspelobjekt + 1
            Next

            ' A single "0" cell is enough to disable the button and stop. Only a fully filled
            ' coupon reaches the setup below.
            If aktivspelobjekt > 0 Then
                Button27.Enabled = False
            Else

                Button27.Enabled = True

                knapptryck = True

                ' A zero lower limit becomes 1 and a zero upper limit becomes 3^8 = 6561.
                If sannolikhet(1, 1) = 0 Then sannolikhet(1, 1) = 1
                If sannolikhet(2, 1) = 0 Then sannolikhet(2, 1) = CDbl(3 ^ 8)

                ' For TOPPTIPSET the range is 3^8 = 6561, one row for every way 8 matches can end
                ' with three outcomes each. NumericUpDown.Value throws if a value is outside
                ' Minimum..Maximum, so the saved limits are brought inside these maxima before
                ' they are assigned below.
                If aktivkupongnamn = "TOPPTIPSET" Then
                    Form95.NumericUpDown3.Maximum = 3 ^ 8
                    Form95.NumericUpDown4.Maximum = 3 ^ 8 - 1
                    If talangen(2, 1) > 3 ^ 8 Then talangen(2, 1) = 3 ^ 8
                    ' A lower limit above 6560 is reset to 1, not capped at 6560.
                    If talangen(1, 1) > 3 ^ 8 - 1 Then talangen(1, 1) = 1
                End If

                ' True only when the coupon is TOPPTIPSET, STRYKTIPSET or EUROPATIPSET. For any
                ' other coupon the button is still enabled but no window opens.
                If Not (aktivkupongnamn <> "TOPPTIPSET" And aktivkupongnamn <> "STRYKTIPSET" And aktivkupongnamn <> "EUROPATIPSET") Then

                    If aktivkupongnamn = "STRYKTIPSET" Then
                        Form95.PictureBox5.Visible = True
                        Form95.PictureBox6.Visible = False
                        Form95.PictureBox7.Visible = False
                        Form95.Label20.Text = "Statistisk Chans till 13 rätt"
                    End If

                    If aktivkupongnamn = "EUROPATIPSET" Then
                        Form95.PictureBox5.Visible = False
                        Form95.PictureBox6.Visible = True
                        Form95.PictureBox7.Visible = False
                        Form95.Label20.Text = "Statistisk Chans till 13 rätt"
                    End If

                    If aktivkupongnamn = "TOPPTIPSET" Then
                        Form95.PictureBox5.Visible = False
                        Form95.PictureBox6.Visible = False
                        Form95.PictureBox7.Visible = True
                        Form95.Label20.Text = "Statistisk Chans till 8 rätt"
                    End If

                    ' Moves Form7's grid selection to the top-left cell before the windows are
                    ' hidden.
                    Form7.DataGridView1.CurrentCell = Form7.DataGridView1.Item(0, 0)

                    If aktivtformular(4) Then Form4.Hide() : aktivtformular(4) = False

                    If aktivtformular(5) Then Form5.Hide() : aktivtformular(5) = False
                    ' Me is this form, so when its own flag is set it hides itself along with the
                    ' others.
                    If aktivtformular(6) Then Me.Hide() : aktivtformular(6) = False
                    If aktivtformular(7) Then Form7.Hide() : aktivtformular(7) = False
                    If aktivtformular(8) Then Form8.Hide() : aktivtformular(8) = False

                    If aktivtformular(9) Then Form9.Hide() : aktivtformular(9) = False
                    If aktivtformular(10) Then Form10.Hide() : aktivtformular(10) = False
                    If aktivtformular(11) Then Form11.Hide() : aktivtformular(11) = False
                    If aktivtformular(12) Then Form12.Hide() : aktivtformular(12) = False
                    If aktivtformular(13) Then Form13.Hide() : aktivtformular(13) = False
                    If aktivtformular(14) Then Form14.Hide() : aktivtformular(14) = False
                    If aktivtformular(15) Then Form15.Hide() : aktivtformular(15) = False
                    If aktivtformular(16) Then Form16.Hide() : aktivtformular(16) = False
                    If aktivtformular(17) Then Form17.Hide() : aktivtformular(17) = False
                    If aktivtformular(18) Then Form18.Hide() : aktivtformular(18) = False
                    If aktivtformular(19) Then Form19.Hide() : aktivtformular(19) = False
                    If aktivtformular(20) Then Form20.Hide() : aktivtformular(20) = False
                    If aktivtformular(21) Then Form21.Hide() : aktivtformular(21) = False
                    If aktivtformular(22) Then Form22.Hide() : aktivtformular(22) = False
                    If aktivtformular(23) Then aktivtformular(23) = False : Form23.Hide()
                    If aktivtformular(24) Then aktivtformular(24) = False : Form24.Hide()
                    If aktivtformular(25) Then Form25.Hide() : aktivtformular(25) = False
                    If aktivtformular(26) Then Form26.Hide() : aktivtformular(26) = False
                    If aktivtformular(27) Then aktivtformular(27) = False : Form27.Hide()
                    If aktivtformular(28) Then Form28.Hide() : aktivtformular(28) = False
                    If aktivtformular(29) Then aktivtformular(29) = False : Form29.Hide()
                    If aktivtformular(30) Then aktivtformular(30) = False : Form30.Hide()
                    If aktivtformular(31) Then Form31.Hide() : aktivtformular(31) = False
                    If aktivtformular(32) Then Form32.Hide() : aktivtformular(32) = False
                    If aktivtformular(33) Then Form33.Hide() : aktivtformular(33) = False
                    If aktivtformular(34) Then Form34.Hide() : aktivtformular(34) = False
                    If aktivtformular(35) Then Form35.Hide() : aktivtformular(35) = False
                    If aktivtformular(36) Then Form36.Hide() : aktivtformular(36) = False
                    If aktivtformular(37) Then Form37.Hide() : aktivtformular(37) = False

                    If aktivtformular(39) Then Form39.Hide() : aktivtformular(39) = False

                    ' Form72 is hidden whatever its flag says. The next line clears the flag only
                    ' if it was set.
                    Form72.Hide()
                    If aktivtformular(72) Then Form72.Hide() : aktivtformular(72) = False

                    If aktivtformular(73) Then Form73.Hide() : aktivtformular(73) = False
                    If aktivtformular(77) Then Form77.Hide() : aktivtformular(77) = False
                    If aktivtformular(81) Then aktivtformular(81) = False : Form81.Hide()
                    If aktivtformular(82) Then aktivtformular(82) = False : Form82.Hide()
                    If aktivtformular(99) Then Form99.Hide() : aktivtformular(99) = False

                    ' Both the active own table and the points table of the basic system are reset
                    ' to number 1 each time this window opens.
                    aktiv_egen_tabell_grundram = 1
                    antal_poang_aktiv_tabell_grundram = 1

                    Form95.Top = 0
                    Form95.Left = 145
                    Form95.Visible = True
                    Form95.Show()
                    aktivtformular(95) = True

                    ' talangen holds the stored limits: (1,1) is the lower limit and (2,1) the
                    ' upper. They are copied into sannolikhet, which replaces the defaults set
                    ' above.
                    sannolikhet(1, 1) = talangen(1, 1)
                    sannolikhet(2, 1) = talangen(2, 1)

                    ' The lower control (NumericUpDown4) always has a maximum one below the upper
                    ' control (NumericUpDown3). So the lower limit can never reach the full row
                    ' count.
                    If aktivkupongnamn = "TOPPTIPSET" Then

                        Form95.NumericUpDown4.Maximum = 3 ^ 8 - 1
                        Form95.NumericUpDown3.Maximum = 3 ^ 8

                        ' An upper limit above 6561 is capped at 6561, but a lower limit above
                        ' 6561 is reset to 1. Each change is written to both sannolikhet and
                        ' talangen.
                        If sannolikhet(2, 1) > 3 ^ 8 Then sannolikhet(2, 1) = 3 ^ 8 : talangen(2, 1) = 3 ^ 8
                        If sannolikhet(1, 1) > 3 ^ 8 Then sannolikhet(1, 1) = 1 : talangen(1, 1) = 1

                        If talangen(2, 1) = 0 Then talangen(2, 1) = 3 ^ 8
                        If talangen(1, 1) = 0 Then talangen(1, 1) = 1
                    Else
                        ' Other coupons have 13 matches, so the range is 3^13 = 1,594,323. For
                        ' example, if both stored limits are 0, they become 1 and 1,594,323.
                        Form95.NumericUpDown4.Maximum = 3 ^ 13 - 1
                        Form95.NumericUpDown3.Maximum = 3 ^ 13
                        If talangen(2, 1) = 0 Then talangen(2, 1) = 3 ^ 13
                        If talangen(1, 1) = 0 Then talangen(1, 1) = 1
                    End If

                    ' The values are assigned only after the maxima are set, since
                    ' NumericUpDown.Value must lie within Minimum..Maximum.
                    Form95.NumericUpDown3.Value = talangen(2, 1)
                    Form95.NumericUpDown4.Value = talangen(1, 1)

                    ' The track bar range is chosen by the match count, not by the coupon name.
                    ' With 13 matches it is 3^13 - 1 and 3^13, otherwise 3^8 - 1 and 3^8.
                    If spelobjekt = 13 Then
                        Form95.TrackBar1.Maximum = 3 ^ 13 - 1
                        Form95.TrackBar2.Maximum = 3 ^ 13
                    Else
                        Form95.TrackBar1.Maximum = 3 ^ 8 - 1
                        Form95.TrackBar2.Maximum = 3 ^ 8
                    End If

                    ' CInt is needed because TrackBar.Value is an Integer. 3^13 = 1,594,323 fits
                    ' in it, and TrackBar.Value also throws if the value is outside
                    ' Minimum..Maximum.
                    Form95.TrackBar1.Value = CInt(talangen(1, 1))
                    Form95.TrackBar2.Value = CInt(talangen(2, 1))

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hides every tracked panel and clears its aktivtformular flag, as the other handlers do
    ''' before they show their own panel at 140, 347.
    ''' </summary>
    Private Sub Doljpanelerna()
        knapptryck = True : Form7.DataGridView1.CurrentCell = Form7.DataGridView1(0, 0)
        Dolj_flaggade(Form5, Form9, Form10, Form11, Form12, Form13, Form14, Form15, Form16, Form17, Form19, _
                      Form20, Form21, Form22, Form23, Form24, Form25, Form26, Form27, Form28, Form29, Form30, _
                      Form31, Form32, Form33, Form34, Form35, Form36, Form37, Form39, Form73, Form77, Form95)
    End Sub

    ''' <summary>
    ''' Opens Form35, the point-difference tables (filters 91 to 98, shown in this button's colour by
    ''' Laddaform35), on table A.
    ''' </summary>
    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click
        Doljpanelerna()
        Form35.Top = 347 : Form35.Left = -5000 : Form35.Visible = True : Form35.Left = 140
        aktivtformular(35) = True
        Form35.Show()
        Form35.ComboBox1.Items.Clear()
        Form35.ComboBox2.Items.Clear()
        For i = 1 To 55
            If Mid(tabell_text_konvertering(i), 1, 1) <> "" Then
                Form35.ComboBox1.Items.Add(tabell_text_konvertering(i))
                Form35.ComboBox2.Items.Add(tabell_text_konvertering(i))
            End If
        Next
        antal_poangdiff_aktiv_tabell_grundram = 1
        Form35.ComboBox1.Text = textbox_poangdiff_grundram(1, 1)
        Form35.ComboBox2.Text = textbox_poangdiff_grundram(1, 2)
        Form35.Check_tabell_visa()
        Form35.Ritagraf()
        Form35.TextBox49.Text = etabell_max_sft_poangdiff_grundrgam(antal_poangdiff_aktiv_tabell_grundram)
        Form35.TextBox48.Text = etabell_min_sft_poangdiff_grundrgam(antal_poangdiff_aktiv_tabell_grundram)
        Form35.Label35.Text = "Tabell A"
        Form35.Button117.BackColor = Color.Gold
        Form35.Visa_vita_tabellen()
    End Sub

    ''' <summary>
    ''' Opens Form34, the point-sum tables (its check paints this button), on table A.
    ''' </summary>
    Private Sub Button20_Click(sender As System.Object, e As System.EventArgs) Handles Button20.Click
        Doljpanelerna()
        Form34.Top = 347 : Form34.Left = -5000 : Form34.Visible = True : Form34.Left = 140
        aktivtformular(34) = True
        Form34.Show()
        Form34.ComboBox1.Items.Clear()
        For i = 1 To 55
            If Mid(tabell_text_konvertering(i), 1, 1) <> "" Then Form34.ComboBox1.Items.Add(tabell_text_konvertering(i))
        Next
        antal_poang_aktiv_tabell_grundram = 1
        Form34.ComboBox1.Text = textbox_Etecken_poangsumma_grundram(1)
        Form34.Check_tabell_visa()
        Form34.Ritagraf()
        Form34.TextBox48.Text = etabell_min_sft_poang_grundrgam(1)
        Form34.TextBox49.Text = etabell_max_sft_poang_grundrgam(1)
        Form34.Label35.Text = "Tabell A"
        Form34.Button117.BackColor = Color.Gold
        Form34.Visa_vita_tabellen()
    End Sub

    ''' <summary>
    ''' Opens Form33, the E-table sequences (its check paints this button), like Button32 opens
    ''' Form32: the table selector is refilled and table A is shown.
    ''' </summary>
    Private Sub Button33_Click(sender As System.Object, e As System.EventArgs) Handles Button33.Click
        Doljpanelerna()
        Form33.Top = 347 : Form33.Left = -5000 : Form33.Visible = True : Form33.Left = 140
        Form33.ComboBox1.Items.Clear()
        Form33.skapaantalspelobjekt()
        Form33.Show()
        aktivtformular(33) = True
        For i = 1 To 55
            If Mid(tabell_text_konvertering(i), 1, 1) <> "" Then Form33.ComboBox1.Items.Add(tabell_text_konvertering(i))
        Next
        antal_esekvenser_aktiv_tabell_grundram = 1
        Form33.ComboBox1.Text = textbox_Etecken_sekvenser_grundram(1)
        Form33.check_antal_esekvenstyper_aktiv_tabell()
        Form33.Label21.Text = "Tabell A"
        Form33.Button117.BackColor = Color.Gold
        Form33.check_antal_esekvenstyper_tabeller_grundram()
        Form33.visa_etabell_esekvenstyper_grundram()
        Form33.visa_sekvenserna_etabell_visa()
    End Sub

End Class
