Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hides every analysis window whose flag in aktivtformular is True and clears that flag, then
    ''' shows Form27 at top 347, left 140 and sets aktivtformular(27). Form27 is not in the hide
    ''' list, so clicking while it is already open leaves it shown and puts it back at the same
    ''' spot. Unlike the other three handlers in this class, it never sets knapptryck.
    ''' </summary>
    Private Sub Button10_Click_1(sender As Object, e As EventArgs) Handles Button10.Click

        ' Makes the cell at column 0, row 0 the current cell of Form7's grid. The indexer needs at
        ' least one row and one column to exist, or this line throws before any window is hidden.
        Form7.DataGridView1.CurrentCell = Form7.DataGridView1(0, 0)

        ' Each block below has one pattern. aktivtformular(n) is the flag these handlers keep in
        ' step with FormN being shown, so a form is hidden only when its flag is True, and the
        ' flag is cleared with it. A form whose flag is False is left as it is, even if it is
        ' visible by other means.
        If aktivtformular(5) = True Then
            Form5.Hide()
            aktivtformular(5) = False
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
            Form19.Hide()
            aktivtformular(19) = False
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

        ' Here the flag is cleared before Hide rather than after. Either order leaves the form
        ' hidden and the flag False when the block ends.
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

        ' Form28 is hidden here because it is one of the windows these buttons switch between.
        ' Index 27 is skipped because Form27 is the window this click shows.
        If aktivtformular(28) = True Then
            Form28.Hide()
            aktivtformular(28) = False
        End If

        If aktivtformular(29) = True Then
            aktivtformular(29) = False
            Form29.Hide()
        End If

        If aktivtformular(30) = True Then
            aktivtformular(30) = False
            Form30.Hide()
        End If

        If aktivtformular(31) = True Then
            aktivtformular(31) = False
            Form31.Hide()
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

        If aktivtformular(73) = True Then
            Form73.Hide()
            aktivtformular(73) = False
        End If

        If aktivtformular(77) = True Then
            Form77.Hide()
            aktivtformular(77) = False
        End If

        If aktivtformular(95) = True Then
            aktivtformular(95) = False
            Form95.Hide()
        End If
        ' The top edge is fixed first. The window is then made visible at left -5000 and only
        ' afterwards moved to left 140, so it is never drawn at whatever left position it had
        ' before.
        Form27.Top = 347
        Form27.Left = -5000
        Form27.Visible = True
        Form27.Left = 140

        ' The flag is raised last, after Form27 is visible. The next toolbar click reads it to
        ' decide whether to hide this window.
        aktivtformular(27) = True

    End Sub

    ''' <summary>
    ''' Shows Form28, the table of sign counts by point sum, after hiding every other flagged
    ''' window. It refills the table selector from tabell_text_konvertering and resets both
    ''' active-table counters to 1. It then places the form, builds its objects, marks table A with
    ''' the selector buttons and label, and finally checks and displays the table. The order
    ''' matters: the counters, combo text and button colors all hold their table A values before the
    ''' last two calls run.
    ''' </summary>
    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click

        ' knapptryck is set True at the start of this handler and is never cleared anywhere in
        ' this class.
        knapptryck = True
        Form7.DataGridView1.CurrentCell = Form7.DataGridView1(0, 0)

        If aktivtformular(5) = True Then
            Form5.Hide()
            aktivtformular(5) = False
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
            Form19.Hide()
            aktivtformular(19) = False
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

        If aktivtformular(29) = True Then
            aktivtformular(29) = False
            Form29.Hide()
        End If

        If aktivtformular(30) = True Then
            aktivtformular(30) = False
            Form30.Hide()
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

        If aktivtformular(73) = True Then
            Form73.Hide()
            aktivtformular(73) = False
        End If

        If aktivtformular(77) = True Then
            Form77.Hide()
            aktivtformular(77) = False
        End If

        If aktivtformular(95) = True Then
            aktivtformular(95) = False
            Form95.Hide()
        End If


        ' Form28's flag is raised here, before the combo box is refilled, and raised again after
        ' the form is placed. The second assignment writes the same value.
        aktivtformular(28) = True
        ' The items are cleared before the refill, so repeated clicks do not add the same entries
        ' a second time.
        Form28.ComboBox1.Items.Clear()
        Form28.Show()

        ' This text is replaced below by textbox_antal_Etecken_grundram(1). It only holds while
        ' the items are being added.
        Form28.ComboBox1.Text = textbox_Etecken_poangsumma_grundram(1)
        ' Both active-table counters restart at 1, which matches the table A marking given to the
        ' selector buttons and label below.
        antal_Etecken_aktiv_tabell_grundram = 1
        antal_poangdiff_aktiv_tabell_grundram = 1
        ' The selector is filled from indices 1 to 55 in two passes, 1 to 15 and then 16 to 55,
        ' and items keep their index order. An entry is added only if its first character exists,
        ' so empty texts are skipped. For example, if entries 1 to 3 have text and 4 is empty, the
        ' list gets three items.
        For a = 1 To 15
            If Mid(tabell_text_konvertering(a), 1, 1) <> "" Then Form28.ComboBox1.Items.Add(tabell_text_konvertering(a))

        Next
        For a = 16 To 55

            If Mid(tabell_text_konvertering(a), 1, 1) <> "" Then Form28.ComboBox1.Items.Add(tabell_text_konvertering(a))

        Next
        ' The counter was just set to 1, so this reads textbox_antal_Etecken_grundram(1) and
        ' becomes the combo text the handler leaves.
        Form28.ComboBox1.Text = textbox_antal_Etecken_grundram(antal_Etecken_aktiv_tabell_grundram)

        Form28.Top = 347

        ' This uses the same off-position show as the other handlers: visible at left -5000 first,
        ' then moved to left 140.
        Form28.Left = -5000
        Form28.Visible = True
        Form28.Left = 140

        ' skapaantalspelobjekt runs only after Form28 is visible and placed, and before the color
        ' and table calls below.
        Form28.skapaantalspelobjekt()
        aktivtformular(28) = True

        Form28.check_knappar_farg()

        ' These colors are assigned after check_knappar_farg, so they override anything it gave
        ' these same buttons. Buttons 118 to 124 become white and Button117 becomes gold, which
        ' matches the label text and the counters reset to 1.
        Form28.Button118.BackColor = Color.White
        Form28.Button119.BackColor = Color.White
        Form28.Button120.BackColor = Color.White
        Form28.Button121.BackColor = Color.White
        Form28.Button122.BackColor = Color.White
        Form28.Button123.BackColor = Color.White
        Form28.Button124.BackColor = Color.White
        Form28.Button117.BackColor = Color.Gold
        Form28.Label19.Text = "Tabell A"

        ' The table check and display run last, once the counters, combo text, label and selector
        ' colors all point at table A.
        Form28.check_antal_etecken_tabeller_grundram()
        Form28.visa_etabell_antal_tecken_grundram()

    End Sub

    ''' <summary>
    ''' Shows Form20, the distribution chart, after hiding every other flagged window. Form20 is
    ''' placed with the same off-position show as the others. Then skapaantalspelobjekt runs, then
    ''' Ritagraf draws the chart, and only after drawing is aktivtformular(20) set True. No table
    ''' selector or counter is touched in this handler.
    ''' </summary>
    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        knapptryck = True
        Form7.DataGridView1.CurrentCell = Form7.DataGridView1(0, 0)

        If aktivtformular(5) = True Then
            Form5.Hide()
            aktivtformular(5) = False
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
            Form19.Hide()
            aktivtformular(19) = False
        End If


        ' Index 20 is missing from the hide list because Form20 is the window this click opens. A
        ' click while it is open repositions it and redraws the chart.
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
            aktivtformular(30) = False
            Form30.Hide()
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

        If aktivtformular(73) = True Then
            Form73.Hide()
            aktivtformular(73) = False
        End If

        If aktivtformular(77) = True Then
            Form77.Hide()
            aktivtformular(77) = False
        End If

        If aktivtformular(95) = True Then
            aktivtformular(95) = False
            Form95.Hide()
        End If

        ' The window is made visible at left -5000 and then moved to left 140, so it is never
        ' drawn at its earlier left position.
        Form20.Top = 347
        Form20.Left = -5000
        Form20.Visible = True
        Form20.Left = 140

        ' The chart is drawn on a visible, placed Form20, and skapaantalspelobjekt is called
        ' first. The flag is raised only after Ritagraf returns.
        Form20.skapaantalspelobjekt()
        Form20.Ritagraf()
        aktivtformular(20) = True

    End Sub

    ''' <summary>
    ''' Shows Form39, the sign-occurrence table, after hiding every other flagged window. The
    ''' handler resets antal_Etecken_uppkomst_aktiv_tabell_grundram to 1, places the form, and
    ''' rebuilds its table selector from tabell_text_konvertering. It marks table A both before and
    ''' after check_antal_etecken_uppkomst_aktiv_tabell, then runs the table check and display.
    ''' Because the counter, label and Button117 color are set again after that check, the handler
    ''' always ends with table A selected, whatever the check does to them.
    ''' </summary>
    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click

        knapptryck = True
        ' The counter is set to 1 here and again after check_antal_etecken_uppkomst_aktiv_tabell.
        ' Whatever that check leaves in it, the handler ends with table 1 active.
        antal_Etecken_uppkomst_aktiv_tabell_grundram = 1
        Form7.DataGridView1.CurrentCell = Form7.DataGridView1(0, 0)

        If aktivtformular(5) = True Then
            Form5.Hide()
            aktivtformular(5) = False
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

        ' Form39 is the only window of this group that is not hidden, because it is the one shown
        ' below.
        If aktivtformular(73) = True Then
            Form73.Hide()
            aktivtformular(73) = False
        End If

        If aktivtformular(77) = True Then
            Form77.Hide()
            aktivtformular(77) = False
        End If

        If aktivtformular(95) = True Then
            aktivtformular(95) = False
            Form95.Hide()
        End If

        ' This is the same off-position show: the top is fixed at 347, the form becomes visible at
        ' left -5000, and then it moves to left 140.
        Form39.Top = 347
        Form39.Left = -5000
        Form39.Visible = True
        Form39.Left = 140
        ' The list is cleared before skapaantalspelobjekt and the refill, so each click rebuilds
        ' the selector from scratch.
        Form39.ComboBox1.Items.Clear()
        Form39.skapaantalspelobjekt()
        Form39.Label19.Text = "Tabell A"
        Form39.Button117.BackColor = Color.Gold
        ' One pass over indices 1 to 55 adds the same entries as the two-pass fill for Form28, in
        ' index order. Entries whose text is empty are skipped.
        For a = 1 To 55

            If Mid(tabell_text_konvertering(a), 1, 1) <> "" Then Form39.ComboBox1.Items.Add(tabell_text_konvertering(a))

        Next


        ' The flag is raised and Show is called after Visible was already set True above.
        aktivtformular(39) = True
        Form39.Show()
        Form39.check_antal_etecken_uppkomst_aktiv_tabell()

        ' This resets the counter to 1 after the check call, so a table chosen inside that call
        ' does not carry over.
        antal_Etecken_uppkomst_aktiv_tabell_grundram = 1

        ' The combo text is read from the fixed index 1, not from the counter. The counter was
        ' just set to the same value anyway.
        Form39.ComboBox1.Text = textbox_Etecken_uppkomst_grundram(1)
        ' The label and Button117 color are set a second time, after the check call, so they show
        ' table A even if that call changed them.
        Form39.Label19.Text = "Tabell A"
        Form39.Button117.BackColor = Color.Gold

        ' The table check and display run last, once the counter, combo text, label and Button117
        ' color all point at table A.
        Form39.check_antal_etecken_uppkomst_tabeller_grundram()
        Form39.visa_etabell_antal_tecken_grundram()

    End Sub

End Class
