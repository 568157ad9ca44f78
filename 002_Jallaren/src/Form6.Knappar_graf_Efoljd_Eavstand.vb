Partial Public Class Form6
    Inherits Form


    ''' <summary>
    ''' Hides whichever tracked filter windows are open, then shows the window that draws the graph;
    ''' this window's own entry, 21, is the only one in the 20–39 range that is not checked here.
    ''' </summary>
    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        ' knapptryck is shared state set by all four handlers before any window is touched; it is
        ' never reset within these handlers.
        knapptryck = True
        ' Moves Form7's grid selection to the first cell, so the grid must have at least one row
        ' and one column or the DataGridView indexer throws ArgumentOutOfRangeException.
        Form7.DataGridView1.CurrentCell = Form7.DataGridView1(0, 0)

        ' aktivtformular works as a per-window visibility flag indexed by form number: each block
        ' hides a window only when its flag is set and then clears the flag. Only the listed
        ' indices are checked, so a window tracked under an index not listed here, such as 3, 18
        ' or 38, stays as it is.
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


        ' Top is set before the window becomes visible so it does not appear at its old vertical
        ' position.
        Form21.Top = 347
        ' The window is made visible while it sits far to the left of the screen and is only then
        ' moved to Left 140, so it is placed at its final position after Visible has already taken
        ' effect.
        Form21.Left = -5000
        Form21.Visible = True
        Form21.Left = 140


        ' Runs on every click, not only on the first, before the graph is drawn for the now
        ' visible window.
        Form21.skapaantalspelobjekt()

        ' Ritagraf runs after the window is visible and after skapaantalspelobjekt on the same
        ' click; if either call throws, entry 21 is not set even though the window is already
        ' showing.
        Form21.Ritagraf()


        ' Setting the flag last means the next handler's hide pass will find Form21 and hide it.
        aktivtformular(21) = True
    End Sub


    ''' <summary>
    ''' Same hide pass as Button34, but Form21 is included and Form22 is skipped, since Form22 is
    ''' the window shown at the end.
    ''' </summary>
    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click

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

        ' Hides the graph window that Button34 shows, so switching from the graph to this filter
        ' leaves only one of them on screen.
        If aktivtformular(21) = True Then
            Form21.Hide()
            aktivtformular(21) = False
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

        ' Unlike the other handlers, Form22 is not first placed off screen before Visible is set.
        Form22.Top = 347

        Form22.Visible = True
        Form22.Left = 140
        ' Called once before the table list is built and again after Show below.
        Form22.Skapaantalspelobjekt()

        ' Clearing first keeps repeated clicks from appending a second copy of every table name.
        Form22.ComboBox1.Items.Clear()

        ' Indices 1 to 55 are read, so entry 0 and anything above 55 in tabell_text_konvertering
        ' never reach the list.
        For i = 1 To 55

            ' Only entries with at least one character are added, and they keep their order; for
            ' example, if only entries 1, 2 and 5 hold text, the list gets exactly those three
            ' names with no blank rows for 3 and 4.
            If Mid(tabell_text_konvertering(i), 1, 1) <> "" Then Form22.ComboBox1.Items.Add(tabell_text_konvertering(i))

        Next

        ' The flag is set before Show and before the table state is reset, so a handler that
        ' inspects the flags during those steps already sees Form22 as active.
        aktivtformular(22) = True

        Form22.Show()


        ' Index 1 is table A; this counter selects which table's stored text is loaded into the
        ' combo box on the next line.
        antal_Etecken_ifoljd_aktiv_tabell_grundram = 1

        ' Loads table A's stored text into the combo box; if that text matches a listed item the
        ' visible selection follows it.
        Form22.ComboBox1.Text = textbox_Etecken_ifoljd_grundram(antal_Etecken_ifoljd_aktiv_tabell_grundram)

        ' Position and visibility are reapplied after Show, so the window ends up at Top 347 and
        ' Left 140 whatever Show did to it.
        Form22.Top = 347



        Form22.Visible = True
        Form22.Left = 140
        Form22.Skapaantalspelobjekt()
        ' Entry 28 is set here as well, so the next of these handlers to run will call
        ' Form28.Hide() and clear that entry.
        aktivtformular(28) = True

        ' Runs before the table buttons below are recoloured, so the Button117–124 colours end as
        ' set here regardless of what Check_knappar_farg does to them.
        Form22.Check_knappar_farg()

        ' All table buttons other than Button117 are reset to white so that only one table is
        ' highlighted.
        Form22.Button118.BackColor = Color.White
        Form22.Button119.BackColor = Color.White
        Form22.Button120.BackColor = Color.White
        Form22.Button121.BackColor = Color.White
        Form22.Button122.BackColor = Color.White
        Form22.Button123.BackColor = Color.White
        Form22.Button124.BackColor = Color.White

        ' Gold on Button117 together with the "Tabell A" label marks table A as the current table,
        ' which matches the counter set to 1 above.
        Form22.Button117.BackColor = Color.Gold
        Form22.Label19.Text = "Tabell A"



        ' Called last, after the counter, combo text and button colours all point at table A, so
        ' the displayed sign counts are those of table A.
        Form22.Visa_etabell_antal_tecken_grundram()
    End Sub

    ''' <summary>
    ''' Hides the open windows except Form29 and then shows and resets Form29 to table A; this pass
    ''' also includes Form22 and the entry-28 window that Button39 leaves marked active.
    ''' </summary>
    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click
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
            aktivtformular(19) = False
            Form19.Hide()
        End If


        If aktivtformular(20) = True Then
            Form20.Hide()
            aktivtformular(20) = False
        End If

        ' Form21 and Form22 are both hidden here, so moving from the graph or the sign-order
        ' window leaves neither on screen.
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
        If aktivtformular(30) = True Then
            aktivtformular(30) = False
            Form30.Hide()
        End If
        If aktivtformular(31) = True Then
            Form31.Hide()
            aktivtformular(31) = False
        End If
        If aktivtformular(32) = True Then
            aktivtformular(32) = False
            Form32.Hide()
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

        ' Form29 is positioned, made visible off screen and then moved to Left 140, the same
        ' sequence as Form21 in Button34.
        Form29.Top = 347
        Form29.Left = -5000
        Form29.Visible = True
        Form29.Left = 140
        ' The table list is cleared before skapaantalspelobjekt runs and is refilled after it.
        Form29.ComboBox1.Items.Clear()


        Form29.skapaantalspelobjekt()

        ' Same filter as in Button39: only non-empty entries 1 to 55 are listed, in their original
        ' order.
        For i = 1 To 55

            If Mid(tabell_text_konvertering(i), 1, 1) <> "" Then Form29.ComboBox1.Items.Add(tabell_text_konvertering(i))

        Next
        ' Marked active before the counter and combo box are set, so the state the following calls
        ' see already counts Form29 as open.
        aktivtformular(29) = True

        ' The counter is set to 1 and the combo box is loaded from index 1 directly rather than
        ' through the counter, so both point at table A.
        antal_Etecken_avstand_aktiv_tabell_grundram = 1
        Form29.ComboBox1.Text = textbox_Etecken_avstand_grundram(1)
        Form29.Top = 347
        Form29.Visible = True
        Form29.Left = 140
        ' Show follows the explicit Top, Visible and Left settings, which are applied twice in
        ' this handler.
        Form29.Show()


        ' Runs with table A already selected and the window on screen.
        Form29.check_antal_etecken_avstand_aktiv_tabell()
        ' The counter and combo text are set to table A again after the check, so the table count
        ' and display calls that follow start from table A whatever the check left in them.
        antal_Etecken_avstand_aktiv_tabell_grundram = 1
        Form29.ComboBox1.Text = textbox_Etecken_avstand_grundram(1)
        ' Runs after the active-table check and before the display call on the next line.
        Form29.check_antal_etecken_avstand_tabeller_grundram()
        ' Shows the sign counts for the table the counter points at, which is table A at this
        ' point.
        Form29.visa_etabell_antal_tecken_grundram()


        ' Same highlight reset as in Button39: Button118 to Button124 go white and only Button117
        ' is gold, with the label naming table A.
        Form29.Button118.BackColor = Color.White
        Form29.Button119.BackColor = Color.White
        Form29.Button120.BackColor = Color.White
        Form29.Button121.BackColor = Color.White
        Form29.Button122.BackColor = Color.White
        Form29.Button123.BackColor = Color.White
        Form29.Button124.BackColor = Color.White

        Form29.Button117.BackColor = Color.Gold
        Form29.Label19.Text = "Tabell A"
        Form29.Button117.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Hides the open windows, including Form3, which the other three handlers leave as it is, and
    ''' then shows Form32 with both of its table counters reset to the first table.
    ''' </summary>
    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click

        knapptryck = True
        ' Set to 1 before the hide pass and again just before Form32 is prepared, so it holds 1
        ' when the window's own calls read it.
        antal_esekvenser_aktiv_tabell_grundram = 1

        Form7.DataGridView1.CurrentCell = Form7.DataGridView1(0, 0)

        ' Form3 is checked only in this handler, so opening this window hides Form3 while the
        ' other three leave it showing.
        If aktivtformular(3) = True Then
            Form3.Hide()
            aktivtformular(3) = False
        End If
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

        ' The same counter is reset again after the hide pass, so it is already 1 before Form32 is
        ' set up.
        antal_esekvenser_aktiv_tabell_grundram = 1


        ' Form32 follows the same off-screen placement as Form21 and Form29 before it is moved to
        ' Left 140.
        Form32.Top = 347

        Form32.Left = -5000
        Form32.Visible = True
        Form32.Left = 140
        ' Cleared before skapaantalspelobjekt runs; the list is refilled only after the window is
        ' shown and flagged.
        Form32.ComboBox1.Items.Clear()

        Form32.skapaantalspelobjekt()

        ' Unlike the other windows, Form32 is shown and flagged before its table list is built.
        Form32.Show()
        aktivtformular(32) = True

        ' Lists the non-empty entries 1 to 55 in their original order, like the other handlers.
        For i = 1 To 55

            If Mid(tabell_text_konvertering(i), 1, 1) <> "" Then Form32.ComboBox1.Items.Add(tabell_text_konvertering(i))

        Next
        ' First loads the sequence text of index 1 into the combo box; this text is replaced a few
        ' lines below.
        Form32.ComboBox1.Text = textbox_Etecken_sekvenser_grundram(1)


        ' Runs while the combo box still holds the sequence text of the first table.
        Form32.check_antal_esekvenstyper_aktiv_tabell()

        ' A second counter, for sequence types, is set to 1, and its text replaces the combo box
        ' text, so the following calls see the sequence-type text of table A.
        antal_esekvenstyp_aktiv_tabell_grundram = 1
        Form32.ComboBox1.Text = textbox_Etecken_sekvenstyp_grundram(1)

        ' This window labels its current table with Label21, where the other windows use Label19.
        Form32.Label21.Text = "Tabell A"

        ' Only Button117 is recoloured here; the other table buttons keep whatever colour they
        ' already had.
        Form32.Button117.BackColor = Color.Gold

        ' Runs after both counters are at 1 and the table A label and highlight are set.
        Form32.check_antal_esekvenstyper_tabeller_grundram()

        ' Displays the sequence types of the table the counters point at, table A here.
        Form32.visa_etabell_esekvenstyper_grundram()

        ' Runs last, so the sequences shown are those of table A after the type display has run.
        Form32.visa_sekvenserna_etabell_visa()


    End Sub

End Class
