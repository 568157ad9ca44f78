''' <summary>
''' Edits one filter of the active output system, held in shared arrays indexed by
''' aktivtutgangssystem. The filter has two parts: a list of sequence strings typed into TextBox1,
''' and one flag for each count from 0 to 50, set by the grid of count buttons. Every edit ends in
''' check_filtertyp, which copies ListBox1 into filtertyp_utgangsram slots 1..Count and then runs
''' check_knappar_farg and check_filter_ok. Those two recolour Form18.Button17 and enable the
''' Inaktiv/Aktiv/Grupp selector, or force it off, depending on whether any count is marked. The
''' selector writes mode 0, 1 or 2 into utgangsfilter slot 12 and the group size into
''' utgangsfilter_grupp slot 12. Lists are saved to and loaded from .sekv1 text files, and nearly
''' every change also calls Form2.Stopparedutgang.
''' </summary>
Public Class Form51

    ''' <summary>
    ''' Colours Form18.Button17 Gold while utgangsfilter slot 12 of the active system is above zero
    ''' (Aktiv = 1 or Grupp = 2) and WhiteSmoke when it is 0. It then re-runs check_filter_ok, so
    ''' every caller also gets the mode selector re-evaluated.
    ''' </summary>
    Sub check_knappar_farg()
        If utgangsfilter(aktivtutgangssystem, 12) > 0 Then
            Form18.Button17.BackColor = Color.Gold
        Else
            Form18.Button17.BackColor = Color.WhiteSmoke
        End If
        ' Set to False on every pass through here, whichever control caused the change.
        utgangsramsreduceringklar = False
        check_filter_ok()
    End Sub

    ''' <summary>
    ''' Enables the mode selector and group-size box only when at least one of the 51 count flags
    ''' (indices 0 to 50) is True for the active system. With none marked it disables both, shows
    ''' Inaktiv and writes mode 0, so slot 12 cannot stay at Aktiv or Grupp with no allowed count.
    ''' </summary>
    Sub check_filter_ok()

        DomainUpDown1.Enabled = False
        ' Local Byte that starts at 0 on each call and becomes 1 at the first True flag; the loop
        ' still visits all 51 indices.
        Dim utgangsramfilterok As Byte
        For I = 0 To 50
            If antal_filtertyper_utgangsram(aktivtutgangssystem, I) = True Then utgangsramfilterok = 1
        Next
        If utgangsramfilterok = 1 Then
            DomainUpDown1.Enabled = True
            NumericUpDown1.Enabled = True
        Else
            ' Example: clicking off the only gold button, say count 7, leaves all flags False, so
            ' this branch runs and slot 12 drops to 0.
            DomainUpDown1.Enabled = False
            NumericUpDown1.Enabled = False
            DomainUpDown1.Text = "Inaktiv"
            utgangsfilter(aktivtutgangssystem, 12) = 0
        End If


    End Sub


    ''' <summary>
    ''' Adds the typed sequence to the list in upper case, after three guards: the list may hold at
    ''' most 50 entries, the text must not be empty, and no listed entry may equal the upper-cased
    ''' text. Example: typing 1x2 when 1X2 is already listed only reselects the text.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' With 50 entries already listed, the 51st is refused with a message.
        If ListBox1.Items.Count > 49 Then
            MsgBox("Progammet kan hantera max 50 olika filtertyper för varje utgångssystem", MsgBoxStyle.Exclamation, Title:="Maxvärde nådd")
            Exit Sub
        End If
        ' Empty text refocuses the box and leaves without storing anything.
        If Len(TextBox1.Text) = 0 Then
            TextBox1.Focus()
            TextBox1.SelectAll()
            Exit Sub
        End If
        ' List items are always added upper-cased, so comparing against UCase makes 1x and 1X the
        ' same sequence.
        For v1 = 1 To ListBox1.Items.Count
            If ListBox1.Items.Item(v1 - 1) = UCase(TextBox1.Text) Then
                TextBox1.Focus()
                TextBox1.SelectAll()
                Exit Sub
            End If
        Next
        ListBox1.Items.Add(UCase(TextBox1.Text))
        ' The count is written before the string, and the new entry's 1-based slot equals the new
        ' Count, so the third entry goes to slot 3.
        antal_filtertyp_utgangsram(aktivtutgangssystem) = ListBox1.Items.Count
        Form2.Stopparedutgang()
        filtertyp_utgangsram(aktivtutgangssystem, ListBox1.Items.Count) = UCase(TextBox1.Text)
        ' A new entry starts with an empty companion string in filtertyp_utgangsram_II.
        filtertyp_utgangsram_II(aktivtutgangssystem, ListBox1.Items.Count) = ""
        check_filtertyp()
        TextBox1.Focus()
        TextBox1.SelectAll()

    End Sub

    ''' <summary>
    ''' Resynchronises the shared arrays with ListBox1: slot v (1-based) gets list item v-1, and the
    ''' count becomes the list's Count. Slots above Count keep whatever they held, so readers must
    ''' stop at antal_filtertyp_utgangsram. For example, shrinking the list from 3 to 2 leaves slot
    ''' 3's old text in place but out of range.
    ''' </summary>
    Sub check_filtertyp()
        ' antal_tvingat slot 12 is zeroed on every list or count change made on this form.
        antal_tvingat(12) = 0
        ' Runs before the copy; the colour and selector checks read only the count flags and the
        ' mode, which the copy does not touch.
        check_knappar_farg()
        For v = 1 To ListBox1.Items.Count
            filtertyp_utgangsram(aktivtutgangssystem, v) = ListBox1.Items.Item(v - 1)
        Next
        antal_filtertyp_utgangsram(aktivtutgangssystem) = ListBox1.Items.Count

    End Sub


    ''' <summary>
    ''' Count button 0, the leftmost in the top row: toggles whether 0 is an allowed count for the
    ''' active system. On this form Button N always maps to count N - 4, so Button4 is index 0 and
    ''' Button54 is index 50.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim VariabelT2, gammalradfinns As Byte

        ' Scans game objects 1 to spelobjekt of the active system; gammalradfinns becomes 1 if any
        ' row has any of its three columns set, and the loop runs to the end even after a hit.
        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        ' With no such row the flag is not touched and neither helper runs.
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        ' The button colour mirrors the flag: True shows Gold, False shows White.
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 0) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 0) = True
            Button4.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 0) = False
            Button4.BackColor = Color.White
        End If
        ' Called after the flag changes and before check_filtertyp, the same order every count
        ' button uses.
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 1 (5 - 4). Example: a first click on an untouched system turns the flag True and the
    ''' button Gold; a second click returns both to False and White.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim VariabelT2, gammalradfinns As Byte

        ' The local Byte variables start at 0 on each click, so a previous click's scan result
        ' never carries over.
        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 1) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 1) = True
            Button5.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 1) = False
            Button5.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 2 (index 6 - 4). Marking the first count of a system is what enables DomainUpDown1 and
    ''' NumericUpDown1, through check_filtertyp, check_knappar_farg and check_filter_ok.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        ' The missing-frame warning blocks the toggle: the count flags change only once the active
        ' system has at least one row set.
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 2) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 2) = True
            Button6.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 2) = False
            Button6.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        ' Besides copying the list, this zeroes antal_tvingat slot 12 and clears
        ' utgangsramsreduceringklar.
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 3. The top row holds counts 0 to 10 at y = 15, spaced 34 pixels apart; the later rows
    ''' start one column to the right, at x = 46.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        ' Only index 3 is read and written; the flags of the other counts are left alone.
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 3) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 3) = True
            Button7.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 3) = False
            Button7.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 4. If this was the only marked count, clicking it off makes check_filter_ok reset the
    ''' selector to Inaktiv and write mode 0 into utgangsfilter slot 12.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        ' Returns before the flag or colour change, so a click with no frame leaves the button's
        ' colour as it was.
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 4) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 4) = True
            Button8.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 4) = False
            Button8.BackColor = Color.White
        End If
        ' Runs for both directions of the toggle, marking and unmarking alike.
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 5. Flags are kept per output system, so count 5 can be allowed for one system and not
    ''' another; this click changes only aktivtutgangssystem.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        ' Example: flag False, so it becomes True and Button9 turns Gold.
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 5) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 5) = True
            Button9.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 5) = False
            Button9.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 6. The frame scan is repeated on every click rather than remembered, so it reflects
    ''' the rows as they are now.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim VariabelT2, gammalradfinns As Byte

        ' Three columns per row are tested with Or; any one set is enough.
        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 6) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 6) = True
            Button10.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 6) = False
            Button10.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 7, the fifth button from the right in the top row.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        ' Two-state toggle: there is no third state, and repeated clicks simply alternate.
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 7) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 7) = True
            Button11.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 7) = False
            Button11.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        ' check_filtertyp rewrites slots 1..Count from the list even though only a count flag
        ' changed; the list itself is unchanged.
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 8 (12 - 4). Example: after marking counts 3 and 8, clearing 3 keeps the selector
    ''' enabled because index 8 is still True.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        ' Message title and text are the same as on every count button.
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 8) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 8) = True
            Button12.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 8) = False
            Button12.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 9. Like every count toggle it acts on aktivtutgangssystem as it is at click time.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 9) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 9) = True
            Button13.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 9) = False
            Button13.BackColor = Color.White
        End If
        ' Stopparedutgang runs even when the toggle turns the last flag off.
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 10, the rightmost button of the top row at x = 352.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        ' Index 10 of antal_filtertyper_utgangsram, as Button14 - 4 gives.
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 10) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 10) = True
            Button14.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 10) = False
            Button14.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 11, first button of the second row (y = 45, x = 46).
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            ' Any single row with any column set passes the check; an empty game object elsewhere
            ' does not matter.
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 11) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 11) = True
            Button15.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 11) = False
            Button15.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 12. Index 12 here is in antal_filtertyper_utgangsram, a different array from the
    ''' utgangsfilter and antal_tvingat slot 12 used elsewhere on this form.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        ' False means count 12 is not yet allowed, so this click allows it and turns the button
        ' Gold.
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 12) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 12) = True
            Button16.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 12) = False
            Button16.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 13. This form's Button17 is a different control from Form18.Button17, which
    ''' check_knappar_farg colours.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 13) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 13) = True
            Button17.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 13) = False
            Button17.BackColor = Color.White
        End If
        ' Through check_knappar_farg this recolours Form18.Button17 from the current mode in slot
        ' 12.
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 14 (Button18 - 4), fourth in the second row.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        ' Without a frame the count stays as it was and a warning is shown instead.
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 14) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 14) = True
            Button18.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 14) = False
            Button18.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 15, fifth in the second row.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        ' Example: flag True, so the Else branch sets it False and Button19 White.
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 15) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 15) = True
            Button19.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 15) = False
            Button19.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 16. Marking or unmarking a count never adds to or removes from the sequence list.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 16) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 16) = True
            Button20.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 16) = False
            Button20.BackColor = Color.White
        End If
        ' Called before check_filtertyp so it runs while the mode is still the one chosen before
        ' this click.
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 17 (Button21 - 4).
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            ' The game-object loop variable is a Byte, like gammalradfinns.
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 17) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 17) = True
            Button21.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 17) = False
            Button21.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 18, at x = 284 in the second row.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        ' Reads and flips index 18 for the active system only.
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 18) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 18) = True
            Button22.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 18) = False
            Button22.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 19.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 19) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 19) = True
            Button23.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 19) = False
            Button23.BackColor = Color.White
        End If
        ' Ends in check_filter_ok, which may enable or force off the mode selector depending on
        ' the flags now set.
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 20, the rightmost button of the second row.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        ' Index 20 = Button24 - 4.
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 20) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 20) = True
            Button24.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 20) = False
            Button24.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 21, first button of the third row (y = 75).
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            ' The scan covers game objects 1 to spelobjekt, and index 0 is never tested.
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 21) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 21) = True
            Button25.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 21) = False
            Button25.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 22.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        ' Example: with counts 21 and 22 marked, clearing 22 leaves 21 True, so the selector stays
        ' enabled.
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 22) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 22) = True
            Button26.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 22) = False
            Button26.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 23 (Button27 - 4).
    ''' </summary>
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 23) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 23) = True
            Button27.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 23) = False
            Button27.BackColor = Color.White
        End If
        ' Same follow-up as every count button: Form2.Stopparedutgang, then check_filtertyp.
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 24.
    ''' </summary>
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        ' A missing frame on the active system is reported here even if other systems have one.
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 24) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 24) = True
            Button28.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 24) = False
            Button28.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 25, the middle of the third row.
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        ' Index 25; the colour below always follows the new flag value.
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 25) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 25) = True
            Button29.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 25) = False
            Button29.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 26.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 26) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 26) = True
            Button30.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 26) = False
            Button30.BackColor = Color.White
        End If
        ' Also zeroes antal_tvingat slot 12 through check_filtertyp.
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 27 (Button31 - 4).
    ''' </summary>
    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            ' Any of the three columns being set marks the frame as present.
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 27) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 27) = True
            Button31.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 27) = False
            Button31.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 28.
    ''' </summary>
    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        ' Toggles index 28 only.
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 28) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 28) = True
            Button32.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 28) = False
            Button32.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 29, second from the right in the third row.
    ''' </summary>
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 29) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 29) = True
            Button33.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 29) = False
            Button33.BackColor = Color.White
        End If
        ' check_knappar_farg, reached from here, clears utgangsramsreduceringklar.
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 30, the rightmost of the third row.
    ''' </summary>
    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        ' Index 30 = Button34 - 4.
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 30) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 30) = True
            Button34.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 30) = False
            Button34.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 31, first button of the fourth row (y = 105).
    ''' </summary>
    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            ' The scan does not stop at the first hit; it always visits every game object.
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 31) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 31) = True
            Button35.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 31) = False
            Button35.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 32.
    ''' </summary>
    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        ' Example: from False, index 32 becomes True and Button36 turns Gold.
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 32) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 32) = True
            Button36.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 32) = False
            Button36.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 33 (Button37 - 4).
    ''' </summary>
    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 33) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 33) = True
            Button37.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 33) = False
            Button37.BackColor = Color.White
        End If
        ' check_filtertyp then re-derives the selector state from all 51 flags, not only this one.
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 34.
    ''' </summary>
    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        ' No flag is changed when the warning is shown.
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 34) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 34) = True
            Button38.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 34) = False
            Button38.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 35, the middle of the fourth row.
    ''' </summary>
    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        ' Index 35 of antal_filtertyper_utgangsram for the active system.
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 35) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 35) = True
            Button39.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 35) = False
            Button39.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 36.
    ''' </summary>
    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 36) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 36) = True
            Button40.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 36) = False
            Button40.BackColor = Color.White
        End If
        ' Runs whether the click marked or unmarked the count.
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 37 (Button41 - 4).
    ''' </summary>
    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            ' The same frame test as on every count button, repeated per click.
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 37) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 37) = True
            Button41.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 37) = False
            Button41.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 38.
    ''' </summary>
    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        ' Flips index 38; Gold means the count is allowed.
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 38) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 38) = True
            Button42.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 38) = False
            Button42.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 39, second from the right in the fourth row.
    ''' </summary>
    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 39) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 39) = True
            Button43.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 39) = False
            Button43.BackColor = Color.White
        End If
        ' Form18.Button17 is recoloured from utgangsfilter slot 12 on the way through
        ' check_knappar_farg.
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 40, the rightmost of the fourth row.
    ''' </summary>
    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        ' Index 40 = Button44 - 4.
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 40) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 40) = True
            Button44.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 40) = False
            Button44.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 41, first button of the bottom row (y = 135).
    ''' </summary>
    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            ' A frame with every column clear in every row gives gammalradfinns = 0.
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 41) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 41) = True
            Button45.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 41) = False
            Button45.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 42.
    ''' </summary>
    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        ' Example: from True, index 42 becomes False and Button46 turns White.
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 42) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 42) = True
            Button46.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 42) = False
            Button46.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 43 (Button47 - 4).
    ''' </summary>
    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 43) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 43) = True
            Button47.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 43) = False
            Button47.BackColor = Color.White
        End If
        ' The selector may switch to disabled here if 43 was the last marked count.
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 44.
    ''' </summary>
    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        ' Exits before Form2.Stopparedutgang, so that call happens only when a flag actually
        ' changes.
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 44) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 44) = True
            Button48.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 44) = False
            Button48.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 45, the middle of the bottom row.
    ''' </summary>
    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        ' Index 45 for the active system; the other systems' flags are untouched.
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 45) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 45) = True
            Button49.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 45) = False
            Button49.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 46.
    ''' </summary>
    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 46) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 46) = True
            Button50.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 46) = False
            Button50.BackColor = Color.White
        End If
        ' Rewrites the list slots and re-runs the colour and selector checks.
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 47 (Button51 - 4).
    ''' </summary>
    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            ' Every game object from 1 to spelobjekt is tested, three columns each.
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 47) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 47) = True
            Button51.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 47) = False
            Button51.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 48.
    ''' </summary>
    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        ' Index 48 of antal_filtertyper_utgangsram.
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 48) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 48) = True
            Button52.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 48) = False
            Button52.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 49, second from the right in the bottom row.
    ''' </summary>
    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 49) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 49) = True
            Button53.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 49) = False
            Button53.BackColor = Color.White
        End If
        ' Like the other count buttons, this ends in check_filter_ok through check_filtertyp.
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Count 50, the highest index and the rightmost bottom-row button. The second dimension of
    ''' antal_filtertyper_utgangsram therefore runs 0 to 50, matching the 0 To 50 loops in
    ''' check_filter_ok and the PictureBox handlers.
    ''' </summary>
    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        Dim VariabelT2, gammalradfinns As Byte

        For VariabelT2 = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, VariabelT2, 1) Or utgangssystem(aktivtutgangssystem, VariabelT2, 2) Or utgangssystem(aktivtutgangssystem, VariabelT2, 3) Then gammalradfinns = 1
        Next
        If gammalradfinns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, Title:="Avsaknad av utgångsram")
            Exit Sub
        End If
        ' Example: flag False, so index 50 becomes True and Button54 turns Gold.
        If antal_filtertyper_utgangsram(aktivtutgangssystem, 50) = False Then
            antal_filtertyper_utgangsram(aktivtutgangssystem, 50) = True
            Button54.BackColor = Color.Gold
        Else
            antal_filtertyper_utgangsram(aktivtutgangssystem, 50) = False
            Button54.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' After a Yes answer, empties the list and slots 1 to 50 of both string arrays for the active
    ''' system, and sets the count to Nothing, which is 0 for a numeric element. The count flags,
    ''' button colours and mode selector are left as they were, so the allowed counts survive a
    ''' delete-all.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim VariabelT2 As Integer
        If MsgBox("Vill du radera alla sekvenstyper", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Title:="Radera allt") = MsgBoxResult.Yes Then
            ListBox1.Items.Clear()
            TextBox1.Text = ""
            TextBox1.Focus()
            Form2.Stopparedutgang()
            ' Covers every slot a list of up to 50 entries uses, so no old text remains above the
            ' new zero count.
            For VariabelT2 = 1 To 50
                filtertyp_utgangsram(aktivtutgangssystem, VariabelT2) = ""
                filtertyp_utgangsram_II(aktivtutgangssystem, VariabelT2) = ""
                antal_filtertyp_utgangsram(aktivtutgangssystem) = Nothing
                ' Runs on each of the 50 passes, so Form2.Stopparedutgang is called 51 times in
                ' all on a Yes.
                Form2.Stopparedutgang()
            Next
        End If


    End Sub

    ''' <summary>
    ''' Deletes the selected sequence after confirmation and renumbers: slots 1..Count are rewritten
    ''' from the list, so later entries move up by one. Example: list 1, X2, * with X2 selected
    ''' becomes 1 and * in slots 1 and 2, with Count 2.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Any runtime error continues at the statement after the one that failed instead of
        ' leaving the handler, so the final Form2.Stopparedutgang and checks still run.
        On Error GoTo L0
        Dim VariabelT, VariabelT2 As Integer
        Dim radstring As String

        radstring = ListBox1.SelectedIndex
        If ListBox1.SelectedIndex < 0 Then Exit Sub

        ' The prompt quotes the text of the selected item.
        If MsgBox("Vill du radera " & ListBox1.Items.Item(ListBox1.SelectedIndex) & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Title:="Radera markerad") = MsgBoxResult.Yes Then
            ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
            TextBox1.Text = ""
            TextBox1.Focus()
            antal_filtertyp_utgangsram(aktivtutgangssystem) = (ListBox1.Items.Count)
            ' check_filtertyp inside the loop rewrites every slot on each pass; the end state
            ' equals one pass over the final list.
            For VariabelT = 1 To (antal_filtertyp_utgangsram(aktivtutgangssystem))
                filtertyp_utgangsram(aktivtutgangssystem, VariabelT) = ListBox1.Items.Item(VariabelT - 1)
                check_filtertyp()
                TextBox1.Focus()
                TextBox1.SelectAll()
            Next
        End If
        Form2.Stopparedutgang()
        check_filtertyp()
        ' check_filtertyp has already reached check_knappar_farg, so this repeats the colour and
        ' selector check on the same data.
        check_knappar_farg()
        Exit Sub
L0:
        Resume Next
    End Sub

    Sub Kontrollera_sekvenser()
        Dim antal As Integer = ListBox1.Items.Count
    End Sub

    ''' <summary>
    ''' Maps the selector text to the mode in utgangsfilter slot 12: Inaktiv is 0 with Tomato, Aktiv
    ''' is 1 with Lime, Grupp is 2 with Cyan. DomainUpDown1 is read-only, so its text is always one
    ''' of these three items.
    ''' TextChanged is joined too: when code sets the text, Mono raises only TextChanged and Windows
    ''' raises both, each storing the same mode.
    ''' </summary>
    Private Sub DomainUpDown1_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DomainUpDown1.SelectedItemChanged, DomainUpDown1.TextChanged
        ' Tomato is the default; the branches below replace it for Aktiv and Grupp.
        DomainUpDown1.BackColor = Color.Tomato

        If DomainUpDown1.Text = "Inaktiv" Then
            DomainUpDown1.BackColor = Color.Tomato
            utgangsfilter(aktivtutgangssystem, 12) = 0
        End If
        If DomainUpDown1.Text = "Aktiv" Then
            utgangsfilter(aktivtutgangssystem, 12) = 1
            DomainUpDown1.BackColor = Color.Lime
        End If
        ' The Else belongs to this test alone, so NumericUpDown1 is visible only in Grupp mode.
        If DomainUpDown1.Text = "Grupp" Then
            NumericUpDown1.Visible = True
            utgangsfilter(aktivtutgangssystem, 12) = 2
            DomainUpDown1.BackColor = Color.Cyan
        Else : NumericUpDown1.Visible = False
        End If
        ' If no count is marked, check_filter_ok overrides the choice just made and sets Inaktiv
        ' and mode 0 again.
        check_filter_ok()
        check_knappar_farg()
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' The group size goes to utgangsfilter_grupp slot 12; NumericUpDown1 allows 0 to 30, with
        ' Maximum 30 and Minimum left at its default of 0.
        utgangsfilter_grupp(aktivtutgangssystem, 12) = NumericUpDown1.Value
    End Sub

    ''' <summary>
    ''' RadioButton6 sets antal_filtertyper_utgangsram_typning True for the active system and
    ''' RadioButton5 sets it False; both are created hidden, with RadioButton5 checked.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked = True Then
            antal_filtertyper_utgangsram_typning(aktivtutgangssystem) = True
        End If

    End Sub

    ''' <summary>
    ''' Only the newly checked button writes, so the flag follows whichever of the pair is on.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked = True Then
            antal_filtertyper_utgangsram_typning(aktivtutgangssystem) = False
        End If

    End Sub

    ''' <summary>
    ''' Filters keystrokes so that the box accepts only 1, 2, X in either case, * and ?, plus
    ''' Backspace (8) and Enter (13). Any other key is replaced by ChrW(0) so it is not typed. Enter
    ''' then adds the entry under the same rules as Button1.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 13 And e.KeyChar <> "1" _
       And e.KeyChar <> "2" And e.KeyChar <> "x" And e.KeyChar <> "X" And e.KeyChar <> "2" And e.KeyChar <> "*" And e.KeyChar <> "?" Then
            e.KeyChar = ChrW(0)
        End If
        If e.KeyChar = Chr(13) Then
            ' Same limit as Button1: with 50 entries listed, the 51st is refused.
            If ListBox1.Items.Count > 49 Then
                MsgBox("Progammet kan hantera max 50 olika filtertyper för grundramen", MsgBoxStyle.Exclamation, Title:="Maxvärde nådd")
                Exit Sub
            End If
            If Len(TextBox1.Text) = 0 Then
                TextBox1.Focus()
                TextBox1.SelectAll()
                Exit Sub
            End If
            ' Duplicate test on the upper-cased text, as in Button1.
            For v1 = 1 To ListBox1.Items.Count
                If ListBox1.Items.Item(v1 - 1) = UCase(TextBox1.Text) Then
                    TextBox1.Focus()
                    TextBox1.SelectAll()
                    Exit Sub
                End If
            Next
            ListBox1.Items.Add(UCase(TextBox1.Text))
            antal_filtertyp_utgangsram(aktivtutgangssystem) = ListBox1.Items.Count
            Form2.Stopparedutgang()
            ' The raw text, possibly with a lower-case x, is stored here, but check_filtertyp
            ' below overwrites the slot with the upper-cased list item, so typing 1x ends as 1X in
            ' both places.
            filtertyp_utgangsram(aktivtutgangssystem, ListBox1.Items.Count) = TextBox1.Text
            filtertyp_utgangsram_II(aktivtutgangssystem, ListBox1.Items.Count) = ""
            check_filtertyp()
            ' Runs the selector check again right after check_filtertyp, which already reached it
            ' through check_knappar_farg.
            check_filter_ok()
            TextBox1.Focus()
            TextBox1.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Writes the text into the slot numbered by the current Count without adding to the list;
    ''' check_filtertyp then rewrites slots 1..Count from ListBox1.
    ''' </summary>
    Private Sub Button65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ListBox1.Items.Count > 49 Then
            MsgBox("Progammet kan hantera max 50 olika filtertyper för varje utgångssystem", MsgBoxStyle.Exclamation, Title:="Maxvärde nådd")
            Exit Sub
        End If
        antal_filtertyp_utgangsram(aktivtutgangssystem) = ListBox1.Items.Count
        filtertyp_utgangsram(aktivtutgangssystem, ListBox1.Items.Count) = TextBox1.Text
        check_filtertyp()
        TextBox1.Focus()
        TextBox1.SelectAll()
    End Sub


    Private Sub Form51_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Saves the list as a .sekv1 text file: a first line holding ListBox1's Count, then one line
    ''' for each slot 1..Count of filtertyp_utgangsram. These match the list because every edit ends
    ''' in check_filtertyp. Example: the list 1X, 2* is written as a count line for 2, then 1X and
    ''' 2*.
    ''' </summary>
    Private Sub Button105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button105.Click
        ' File number 1 is closed first so that FileOpen with the same number does not clash with
        ' a file still open from an earlier run.
        FileClose(1)
        ' Errors before the file is opened resume at the next statement; open and write errors
        ' close file number 1 and show a message.
        On Error GoTo felaktigfil
        Dim VariabelT2 As Byte

        ' The Filter folder under exePath is passed to XAPI2000.DirCreate and then used as the
        ' dialog's starting folder.
        XAPI2000.DirCreate(exePath & "\Filter")
        SaveFileDialog1.InitialDirectory = exePath & "\Filter"
        On Error GoTo felaktigfil
        SaveFileDialog1.Filter = "Sekvenser(*.sekv1)|*.sekv1"
        SaveFileDialog1.FilterIndex = 2
        SaveFileDialog1.RestoreDirectory = True

        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

            ' OpenMode.Output replaces any existing file of that name.
            On Error GoTo skrivfel
            FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)
            PrintLine(1, ListBox1.Items.Count)
            ' VariabelT2 is a Byte, which is large enough for the at most 50 entries the add paths
            ' allow.
            For VariabelT2 = 1 To (ListBox1.Items.Count)
                PrintLine(1, filtertyp_utgangsram(aktivtutgangssystem, VariabelT2))
            Next
            check_filtertyp()
        End If
        FileClose(1)
        Exit Sub
felaktigfil:
        Resume Next
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then OpenFileDialog1.Dispose()
        FileClose(1)
        Exit Sub
skrivfel:
        FileClose(1)
        MsgBox("Filen kunde inte sparas", MsgBoxStyle.Exclamation, Title:="Fel")
    End Sub

    ''' <summary>
    ''' Loads a .sekv1 file and appends its sequences to the current list, skipping any already
    ''' stored. It reads the count line into antal and then that many sequence lines. Example: the
    ''' list holds 1X and the file has 2, 1X, 2*; 1X is skipped, 2* goes to slot 2 and the list, and
    ''' check_filtertyp then sets the count to 2.
    ''' </summary>
    Private Sub Button106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button106.Click
        ' Closes file number 1 first, as in the save handler, so this FileOpen can reuse the
        ' number.
        FileClose(1)
        On Error GoTo felaktigfil
        Dim VariabelT2, antal, minnesfinns As Byte
        Dim sekvenstyp As String
        XAPI2000.DirCreate(exePath & "\Filter")
        OpenFileDialog1.InitialDirectory = exePath & "\Filter"
        OpenFileDialog1.Filter = "Sekvenser(*.sekv1)|*.sekv1"
        OpenFileDialog1.FilterIndex = 2

        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

            On Error GoTo lasfel
            FileOpen(1, OpenFileDialog1.FileName, OpenMode.Input)

            ' antal is a Byte; a count line that does not convert, or a missing line, ends the
            ' load with a message.
            antal = LineInput(1)
            ' Set to the file's count before duplicates are dropped; check_filtertyp at the end
            ' replaces it with the list's real Count.
            antal_filtertyp_utgangsram(aktivtutgangssystem) = antal
            For VariabelT2 = 1 To antal
                ' Checked before each read: once the list holds 50 entries, the load stops with
                ' a message and closes the file, and the resync below still runs.
                If ListBox1.Items.Count > 49 Then
                    MsgBox("Progammet kan hantera max 50 olika filtertyper för grundramen", MsgBoxStyle.Exclamation, Title:="Maxvärde nådd")
                    FileClose(1)
                    Exit For
                End If
                sekvenstyp = LineInput(1)
                ' Reset for each line; becomes 1 if the sequence is already in slots 1..Count.
                minnesfinns = 0
                ' Compares against the shared array rather than the list items; after
                ' check_filtertyp both hold the same upper-case strings.
                For VariabelT3 = 1 To ListBox1.Items.Count
                    If filtertyp_utgangsram(aktivtutgangssystem, VariabelT3) = sekvenstyp Then minnesfinns = 1
                Next
                If minnesfinns = 0 Then
                    ' The slot number is the next one after the list's Count, so stored entries
                    ' are kept; check_filtertyp at the end renumbers the slots from the list.
                    filtertyp_utgangsram(aktivtutgangssystem, ListBox1.Items.Count + 1) = sekvenstyp
                    ListBox1.Items.Add(UCase(sekvenstyp))
                End If
            Next
            Form2.Stopparedutgang()
            check_filtertyp()
        End If
        FileClose(1)
        Exit Sub
felaktigfil:
        Resume Next
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then OpenFileDialog1.Dispose()
        FileClose(1)
        Exit Sub
lasfel:
        FileClose(1)
        Form2.Stopparedutgang()
        check_filtertyp()
        MsgBox("Filen kunde inte läsas", MsgBoxStyle.Exclamation, Title:="Fel")
    End Sub

    Private Sub RadioButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.Click
        ' Clicking any of these input controls calls Form2.Stopparedutgang, as the count buttons
        ' and list edits do.
        Form2.Stopparedutgang()
    End Sub

    Private Sub RadioButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.Click
        Form2.Stopparedutgang()
    End Sub

    Private Sub DomainUpDown1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DomainUpDown1.Click
        Form2.Stopparedutgang()
    End Sub

    Private Sub NumericUpDown1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.Click
        Form2.Stopparedutgang()
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Resets the whole filter of the active system: all 51 count flags become False, all count
    ''' buttons White, and the list and text box are emptied. check_filtertyp then sets the count to
    ''' 0, and with no flag left, check_filter_ok forces Inaktiv and mode 0. The string slots are
    ''' not blanked; the zero count bounds them.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' 0 To 50 covers every count from Button4 (0) to Button54 (50).
        For VariabelT = 0 To 50
            antal_filtertyper_utgangsram(aktivtutgangssystem, VariabelT) = False
        Next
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
        Button16.BackColor = Color.White
        Button17.BackColor = Color.White
        Button18.BackColor = Color.White
        Button19.BackColor = Color.White
        Button20.BackColor = Color.White
        Button21.BackColor = Color.White
        Button22.BackColor = Color.White
        Button23.BackColor = Color.White
        Button24.BackColor = Color.White
        Button25.BackColor = Color.White
        Button26.BackColor = Color.White
        Button27.BackColor = Color.White
        Button28.BackColor = Color.White
        Button29.BackColor = Color.White
        Button30.BackColor = Color.White
        Button31.BackColor = Color.White
        Button32.BackColor = Color.White
        Button33.BackColor = Color.White
        Button34.BackColor = Color.White
        Button35.BackColor = Color.White
        Button36.BackColor = Color.White
        Button37.BackColor = Color.White
        Button38.BackColor = Color.White
        Button39.BackColor = Color.White
        Button40.BackColor = Color.White
        Button41.BackColor = Color.White
        Button42.BackColor = Color.White
        Button43.BackColor = Color.White
        Button44.BackColor = Color.White
        Button45.BackColor = Color.White
        Button46.BackColor = Color.White
        Button47.BackColor = Color.White
        Button48.BackColor = Color.White
        Button49.BackColor = Color.White
        Button50.BackColor = Color.White
        Button51.BackColor = Color.White
        Button52.BackColor = Color.White
        Button53.BackColor = Color.White
        Button54.BackColor = Color.White
        ListBox1.Items.Clear()
        TextBox1.Text = ""
        TextBox1.Focus()
        ' Runs before Form2.Stopparedutgang here; PictureBox2 uses the opposite order.
        check_filtertyp()
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Clears only the count flags and their colours. Unlike PictureBox1 it keeps the sequence
    ''' list, so check_filtertyp rewrites the same strings and count, and with every flag False the
    ''' selector is forced back to Inaktiv.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' Same 0 To 50 range as PictureBox1, one pass per count button.
        For VariabelT = 0 To 50
            antal_filtertyper_utgangsram(aktivtutgangssystem, VariabelT) = False
        Next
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
        Button16.BackColor = Color.White
        Button17.BackColor = Color.White
        Button18.BackColor = Color.White
        Button19.BackColor = Color.White
        Button20.BackColor = Color.White
        Button21.BackColor = Color.White
        Button22.BackColor = Color.White
        Button23.BackColor = Color.White
        Button24.BackColor = Color.White
        Button25.BackColor = Color.White
        Button26.BackColor = Color.White
        Button27.BackColor = Color.White
        Button28.BackColor = Color.White
        Button29.BackColor = Color.White
        Button30.BackColor = Color.White
        Button31.BackColor = Color.White
        Button32.BackColor = Color.White
        Button33.BackColor = Color.White
        Button34.BackColor = Color.White
        Button35.BackColor = Color.White
        Button36.BackColor = Color.White
        Button37.BackColor = Color.White
        Button38.BackColor = Color.White
        Button39.BackColor = Color.White
        Button40.BackColor = Color.White
        Button41.BackColor = Color.White
        Button42.BackColor = Color.White
        Button43.BackColor = Color.White
        Button44.BackColor = Color.White
        Button45.BackColor = Color.White
        Button46.BackColor = Color.White
        Button47.BackColor = Color.White
        Button48.BackColor = Color.White
        Button49.BackColor = Color.White
        Button50.BackColor = Color.White
        Button51.BackColor = Color.White
        Button52.BackColor = Color.White
        Button53.BackColor = Color.White
        Button54.BackColor = Color.White
        ' Unlike PictureBox1, the list and TextBox1 are left as they are.
        Form2.Stopparedutgang()
        check_filtertyp()
    End Sub
End Class
