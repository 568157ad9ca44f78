''' <summary>
''' Lets the user build two things for the output system chosen by aktivtutgangssystem: a list of
''' sign sequences and a set of marked sequence counts from 0 to 50. Both are kept in shared arrays
''' that other forms also touch, such as Form2 and Form18. ListBox1 is the visible copy of the
''' sequences, and sekvenstyp_utgangsram holds the same entries in 1-based slots; after each edit,
''' check_sekvenstyp rewrites the slots and the stored count from the list. The count buttons
''' Button4 to Button54 flip flags in antal_sekvenstyper_utgangsram, and check_knappar_farg with
''' check_filter_ok then decide whether the filter up-downs may be used, forcing the filter off when
''' no count is marked. Nearly every edit path also calls Form2.Stopparedutgang.
''' </summary>
Public Class Form52
    ''' <summary>
    ''' Paints Form18.Button16 Gold when utgangsfilter slot 13 of the active system is above 0 and
    ''' WhiteSmoke otherwise, clears utgangsramsreduceringklar, then runs check_filter_ok. The
    ''' colour is chosen before check_filter_ok can reset the filter to 0, so a caller needing the
    ''' colour to match the final value must call this twice, as check_sekvenstyp does.
    ''' </summary>
    Public Sub check_knappar_farg()

        If utgangsfilter(aktivtutgangssystem, 13) > 0 Then
            Form18.Button16.BackColor = Color.Gold

        Else
            Form18.Button16.BackColor = Color.WhiteSmoke

        End If

        ' Set False on every pass, whichever colour was chosen above.
        utgangsramsreduceringklar = False
        check_filter_ok()
    End Sub
    ''' <summary>
    ''' Enables the filter up-downs only when at least one count from 0 to 50 is marked for the
    ''' active system. With none marked it disables them, shows Inaktiv and writes 0 to
    ''' utgangsfilter slot 13, so the filter value cannot stay at 1 or 2 with an empty count set.
    ''' </summary>
    Public Sub check_filter_ok()

        ' Disabled up front; each branch below then sets the final Enabled state itself.
        DomainUpDown1.Enabled = False


        ' Local Byte, so it starts at 0 on every call and becomes 1 once any of the 51 flags is
        ' True; the loop always checks all 51 flags.
        Dim sekvens_flagga_filtermak As Byte
        For a = 0 To 50
            If antal_sekvenstyper_utgangsram(aktivtutgangssystem, a) = True Then sekvens_flagga_filtermak = 1
        Next

        ' Example: only count 3 marked gives flag 1 and both up-downs enabled; all 51 flags False
        ' leaves the flag at 0 and takes the Else branch.
        If sekvens_flagga_filtermak = 1 Then
            DomainUpDown1.Enabled = True
            NumericUpDown1.Enabled = True

        Else

            DomainUpDown1.Enabled = False
            NumericUpDown1.Enabled = False
            DomainUpDown1.Text = "Inaktiv"

            ' This reset is why unmarking the last marked count switches the filter off, even when
            ' it was set to Aktiv or Grupp.
            utgangsfilter(aktivtutgangssystem, 13) = 0

        End If


    End Sub


    ''' <summary>
    ''' Adds the typed sequence, uppercased, to ListBox1 and to the next 1-based slot of the active
    ''' system, provided the box is not empty and the sequence is not already listed.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The click is refused with a message once the list already holds 50 entries, the number
        ' of slots sekvenstyp_utgangsram has for each system.
        If ListBox1.Items.Count > 49 Then
            MsgBox("Progammet kan hantera max 50 olika sekvenstyper för varje utgångssystem", vbExclamation, "Maxvärde nådd")
            Exit Sub
        End If

        ' Empty input just puts the cursor back with the text selected; nothing is stored.
        If Len(TextBox1.Text) = 0 Then TextBox1.Focus() : TextBox1.SelectAll() : Exit Sub

        ' Compares list items with the uppercased input, so typing 1x2 while 1X2 is listed counts
        ' as a duplicate and is ignored.
        For a = 1 To ListBox1.Items.Count
            If ListBox1.Items(a - 1) = UCase(TextBox1.Text) Then

                TextBox1.Focus() : TextBox1.SelectAll() : Exit Sub
            End If
        Next

        ListBox1.Items.Add(UCase(TextBox1.Text))

        ' The count is written before the slot, so the slot number equals the new list count: the
        ' third entry goes to slot 3.
        antal_sekvenstyp_utgangsram(aktivtutgangssystem) = CInt(ListBox1.Items.Count)

        Form2.Stopparedutgang()

        ' The companion _II slot for the same position is cleared so the new entry starts without
        ' a second value.
        sekvenstyp_utgangsram(aktivtutgangssystem, ListBox1.Items.Count) = UCase(TextBox1.Text)
        sekvenstyp_utgangsram_II(aktivtutgangssystem, ListBox1.Items.Count) = ""
        ' Rewrites all slots from the list and re-evaluates the filter state and the Form18
        ' colour.
        check_sekvenstyp()
        TextBox1.Focus() : TextBox1.SelectAll()

    End Sub
    ''' <summary>
    ''' Makes the shared arrays match ListBox1: it zeroes antal_tvingat(13), copies item i-1 into
    ''' slot i for every entry and stores the count. check_knappar_farg runs before and after the
    ''' copy, so the second run paints Form18.Button16 from whatever filter value the first run's
    ''' check_filter_ok left.
    ''' </summary>
    Public Sub check_sekvenstyp()

        antal_tvingat(13) = 0

        check_knappar_farg()

        ' Only slots 1 up to the list count are written; higher slots keep their previous
        ' contents, and antal_sekvenstyp_utgangsram below records where the list ends.
        For a = 1 To ListBox1.Items.Count
            sekvenstyp_utgangsram(aktivtutgangssystem, a) = ListBox1.Items(a - 1)
        Next
        antal_sekvenstyp_utgangsram(aktivtutgangssystem) = CInt(ListBox1.Items.Count)


        check_knappar_farg()

    End Sub

    ''' <summary>
    ''' Count button labelled 0. It flips flag 0 of antal_sekvenstyper_utgangsram for the active
    ''' system and paints the button Gold when set and White when cleared. Button5 to Button54
    ''' repeat this flow for counts 1 to 50, with the button number minus 4 giving the count.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Guard: the toggle is refused unless some row from 1 to spelobjekt of the active output
        ' system has any of its three columns set.
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            ' The loop never exits early; one set column in any row is enough to set the local
            ' flag to 1.
            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        ' With spelobjekt at 0 the loop body never runs, so the message always appears and no flag
        ' changes.
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        ' Example: the first click sets the flag True and the button Gold; a second click sets it
        ' False and White. No other count's flag changes.
        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 0) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 0) = True

            Button4.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 0) = False

            Button4.BackColor = Color.White

        End If

        ' Stopparedutgang runs before check_sekvenstyp. Through check_filter_ok, the latter
        ' enables the filter controls when this made the first marked count, or forces the filter
        ' to Inaktiv when this cleared the last one.
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 1 (Button5) follows Button4_Click exactly, acting on flag index 1: output-row guard,
    ''' toggle, colour, Stopparedutgang, then check_sekvenstyp.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 1) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 1) = True

            Button5.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 1) = False

            Button5.BackColor = Color.White

        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 2 (Button6) acts on flag index 2. Marking it while no other count is marked is what
    ''' first enables DomainUpDown1 and NumericUpDown1 through check_filter_ok.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 2) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 2) = True

            Button6.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 2) = False

            Button6.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 3 (Button7) acts on flag index 3. Unmarking it while other counts stay marked leaves
    ''' the filter value and the up-downs as they were.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 3) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 3) = True

            Button7.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 3) = False

            Button7.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 4 (Button8) acts on flag index 4; with no row set in the active output system, the
    ''' message appears and neither flag nor colour changes.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 4) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 4) = True

            Button8.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 4) = False

            Button8.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 5 (Button9) acts on flag index 5. The new colour is chosen from the flag's old value,
    ''' so after this click Gold means the flag is now True.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 5) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 5) = True

            Button9.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 5) = False

            Button9.BackColor = Color.White

        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 6 (Button10). Marking works as on the other count buttons, but the unmark branch also
    ''' sets DomainUpDown1 to Aktiv, writes 1 to utgangsfilter slot 13 and paints it Lime.
    ''' check_sekvenstyp then still resets the filter to Inaktiv and 0 when count 6 was the only
    ''' marked count.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 6) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 6) = True

            Button10.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 6) = False

            Button10.BackColor = Color.White
            ' Example: with counts 3 and 6 marked and the filter in Grupp, unmarking 6 leaves
            ' utgangsfilter slot 13 at 1, because count 3 keeps check_filter_ok from resetting it.
            DomainUpDown1.Text = "Aktiv"
            utgangsfilter(aktivtutgangssystem, 13) = 1
            DomainUpDown1.BackColor = Color.Lime
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 7 (Button11) acts on flag index 7. utgangsfilter slot 13 is not touched here unless
    ''' check_filter_ok finds no count marked.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 7) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 7) = True

            Button11.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 7) = False

            Button11.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 8 (Button12) acts on flag index 8. Every accepted click calls Form2.Stopparedutgang,
    ''' whether it sets or clears the flag.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 8) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 8) = True

            Button12.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 8) = False

            Button12.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 9 (Button13) acts on flag index 9, guarded and refreshed like the other count buttons.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 9) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 9) = True

            Button13.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 9) = False

            Button13.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 10 (Button14), the last button of the top row, acts on flag index 10.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 10) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 10) = True

            Button14.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 10) = False

            Button14.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 11 (Button15) acts on flag index 11. Unmarking it when it is the only marked count
    ''' resets the filter to Inaktiv and disables both up-downs.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 11) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 11) = True

            Button15.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 11) = False

            Button15.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 12 is this form's Button16, not the Form18.Button16 that check_knappar_farg paints; it
    ''' acts on flag index 12.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 12) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 12) = True

            Button16.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 12) = False

            Button16.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 13 (Button17) acts on flag index 13. This index is separate from the slot 13 used with
    ''' utgangsfilter, utgangsfilter_grupp and antal_tvingat.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 13) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 13) = True

            Button17.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 13) = False

            Button17.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 14 (Button18) acts on flag index 14, with the same guard, toggle and refresh.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 14) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 14) = True

            Button18.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 14) = False

            Button18.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 15 (Button19) acts on flag index 15. Two clicks return the flag and colour to where
    ''' they started, although check_sekvenstyp runs both times.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 15) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 15) = True

            Button19.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 15) = False

            Button19.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 16 (Button20) acts on flag index 16.
    ''' </summary>
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 16) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 16) = True

            Button20.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 16) = False

            Button20.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 17 (Button21) acts on flag index 17. The guard rescans rows 1 to spelobjekt on every
    ''' click, before the flag is read.
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 17) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 17) = True

            Button21.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 17) = False

            Button21.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 18 (Button22) acts on flag index 18.
    ''' </summary>
    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 18) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 18) = True

            Button22.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 18) = False

            Button22.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 19 (Button23) acts on flag index 19.
    ''' </summary>
    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 19) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 19) = True

            Button23.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 19) = False

            Button23.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 20 (Button24), the end of the second row, acts on flag index 20.
    ''' </summary>
    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 20) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 20) = True

            Button24.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 20) = False

            Button24.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 21 (Button25), the start of the third row, acts on flag index 21.
    ''' </summary>
    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 21) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 21) = True

            Button25.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 21) = False

            Button25.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 22 (Button26) acts on flag index 22.
    ''' </summary>
    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 22) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 22) = True

            Button26.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 22) = False

            Button26.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 23 (Button27) acts on flag index 23.
    ''' </summary>
    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 23) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 23) = True

            Button27.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 23) = False

            Button27.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 24 (Button28) acts on flag index 24.
    ''' </summary>
    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 24) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 24) = True

            Button28.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 24) = False

            Button28.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 25 (Button29) acts on flag index 25; marking it alongside other counts does not change
    ''' the chosen filter mode.
    ''' </summary>
    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 25) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 25) = True

            Button29.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 25) = False

            Button29.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 26 (Button30) acts on flag index 26.
    ''' </summary>
    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 26) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 26) = True

            Button30.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 26) = False

            Button30.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 27 (Button31) acts on flag index 27.
    ''' </summary>
    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 27) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 27) = True

            Button31.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 27) = False

            Button31.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 28 (Button32) acts on flag index 28.
    ''' </summary>
    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 28) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 28) = True

            Button32.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 28) = False

            Button32.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 29 (Button33) acts on flag index 29.
    ''' </summary>
    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 29) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 29) = True

            Button33.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 29) = False

            Button33.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 30 (Button34), the end of the third row, acts on flag index 30.
    ''' </summary>
    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 30) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 30) = True

            Button34.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 30) = False

            Button34.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 31 (Button35), the start of the fourth row, acts on flag index 31.
    ''' </summary>
    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 31) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 31) = True

            Button35.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 31) = False

            Button35.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 32 (Button36) acts on flag index 32.
    ''' </summary>
    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 32) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 32) = True

            Button36.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 32) = False

            Button36.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 33 (Button37) acts on flag index 33.
    ''' </summary>
    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 33) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 33) = True

            Button37.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 33) = False

            Button37.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 34 (Button38) acts on flag index 34.
    ''' </summary>
    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 34) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 34) = True

            Button38.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 34) = False

            Button38.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 35 (Button39) acts on flag index 35.
    ''' </summary>
    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 35) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 35) = True

            Button39.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 35) = False

            Button39.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 36 (Button40) acts on flag index 36.
    ''' </summary>
    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 36) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 36) = True

            Button40.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 36) = False

            Button40.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 37 (Button41) acts on flag index 37.
    ''' </summary>
    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 37) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 37) = True

            Button41.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 37) = False

            Button41.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 38 (Button42) acts on flag index 38.
    ''' </summary>
    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 38) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 38) = True

            Button42.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 38) = False

            Button42.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 39 (Button43) acts on flag index 39.
    ''' </summary>
    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 39) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 39) = True

            Button43.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 39) = False

            Button43.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 40 (Button44), the end of the fourth row, acts on flag index 40.
    ''' </summary>
    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 40) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 40) = True

            Button44.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 40) = False

            Button44.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 41 (Button45), the start of the last row, acts on flag index 41.
    ''' </summary>
    Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 41) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 41) = True

            Button45.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 41) = False

            Button45.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 42 (Button46) acts on flag index 42.
    ''' </summary>
    Private Sub Button46_Click(sender As Object, e As EventArgs) Handles Button46.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 42) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 42) = True

            Button46.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 42) = False

            Button46.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 43 (Button47) acts on flag index 43.
    ''' </summary>
    Private Sub Button47_Click(sender As Object, e As EventArgs) Handles Button47.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 43) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 43) = True

            Button47.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 43) = False

            Button47.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 44 (Button48) acts on flag index 44.
    ''' </summary>
    Private Sub Button48_Click(sender As Object, e As EventArgs) Handles Button48.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 44) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 44) = True

            Button48.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 44) = False

            Button48.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 45 (Button49) acts on flag index 45.
    ''' </summary>
    Private Sub Button49_Click(sender As Object, e As EventArgs) Handles Button49.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 45) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 45) = True

            Button49.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 45) = False

            Button49.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 46 (Button50) acts on flag index 46.
    ''' </summary>
    Private Sub Button50_Click(sender As Object, e As EventArgs) Handles Button50.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 46) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 46) = True

            Button50.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 46) = False

            Button50.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 47 (Button51) acts on flag index 47.
    ''' </summary>
    Private Sub Button51_Click(sender As Object, e As EventArgs) Handles Button51.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 47) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 47) = True

            Button51.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 47) = False

            Button51.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 48 (Button52) acts on flag index 48.
    ''' </summary>
    Private Sub Button52_Click(sender As Object, e As EventArgs) Handles Button52.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 48) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 48) = True

            Button52.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 48) = False

            Button52.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 49 (Button53) acts on flag index 49.
    ''' </summary>
    Private Sub Button53_Click(sender As Object, e As EventArgs) Handles Button53.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 49) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 49) = True

            Button53.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 49) = False

            Button53.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Count 50 (Button54), the highest index in the 0 to 50 range that check_filter_ok scans, acts
    ''' on flag index 50.
    ''' </summary>
    Private Sub Button54_Click(sender As Object, e As EventArgs) Handles Button54.Click
        Dim utgangsrams_finns As Byte
        For ramnr = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, ramnr, 1) Or utgangssystem(aktivtutgangssystem, ramnr, 2) Or utgangssystem(aktivtutgangssystem, ramnr, 3) Then utgangsrams_finns = 1
        Next
        If utgangsrams_finns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_sekvenstyper_utgangsram(aktivtutgangssystem, 50) = False Then

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 50) = True

            Button54.BackColor = Color.Gold

        Else

            antal_sekvenstyper_utgangsram(aktivtutgangssystem, 50) = False

            Button54.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' After a Yes, empties the list, the input box and slots 1 to 50 of both sequence arrays, and
    ''' sets the sequence count to 0. The marked counts and utgangsfilter are left as they are, and
    ''' check_sekvenstyp is not called here.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If MsgBox("Vill du radera alla sekvenstyper", vbYesNo + vbQuestion, "Radera allt") = vbYes Then

            ListBox1.Items.Clear()
            TextBox1.Text = ""
            TextBox1.Focus()
            Form2.Stopparedutgang()


            For seq = 1 To 50
                sekvenstyp_utgangsram(aktivtutgangssystem, seq) = ""

                sekvenstyp_utgangsram_II(aktivtutgangssystem, seq) = ""
                ' Written on every pass of the loop; the count ends at 0 either way.
                antal_sekvenstyp_utgangsram(aktivtutgangssystem) = 0
            Next
        End If


        ' Set True whether the user answered Yes or No.
        knapptryck_u = True
    End Sub

    ''' <summary>
    ''' Removes the selected sequence after confirmation and rewrites the arrays. With nothing
    ''' selected it returns at once; any runtime error goes to Err1, whose Resume Next carries
    ''' on at the following statement.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        On Error GoTo Err1

        Dim rada As String = CStr(ListBox1.SelectedIndex)
        If ListBox1.SelectedIndex < 0 Then Exit Sub
        If MsgBox("Vill du radera " & ListBox1.Items(ListBox1.SelectedIndex) & " ?", vbYesNo + vbQuestion, "Radera markerad") = vbYes Then
            ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
            TextBox1.Text = ""
            TextBox1.Focus()

            ' The count is updated right after the removal. check_sekvenstyp below then rewrites
            ' slots 1 up to the new count from the list, shifting later entries down. Example:
            ' removing B from A, B, C leaves slot 1 A, slot 2 C and count 2, while slot 3 keeps
            ' its old value.
            antal_sekvenstyp_utgangsram(aktivtutgangssystem) = CInt(ListBox1.Items.Count)

            For Fi = 1 To antal_filtertyp_utgangsram(aktivtutgangssystem)
                sekvenstyp_utgangsram(aktivtutgangssystem, ListBox1.Items.Count) = ListBox1.Items(Fi - 1)
            Next

            check_sekvenstyp()
            TextBox1.Focus() : TextBox1.SelectAll()

        End If

        ' These three calls run whether or not the user confirmed. check_sekvenstyp already ends
        ' with check_knappar_farg, so the last call repeats that repaint.
        Form2.Stopparedutgang()
        check_sekvenstyp()
        check_knappar_farg()

        Exit Sub
Err1:
        Resume Next
    End Sub

    ''' <summary>
    ''' Maps the shown text to utgangsfilter slot 13: Inaktiv gives 0 (Tomato), Aktiv 1 (Lime) and
    ''' Grupp 2 (Cyan), and NumericUpDown1 is shown only for Grupp. check_filter_ok then turns the
    ''' choice back to Inaktiv and 0 if no count is marked, and check_knappar_farg repaints
    ''' Form18.Button16 from the final value.
    ''' TextChanged is joined too: when code sets the text, Mono raises only TextChanged and Windows
    ''' raises both, each storing the same mode.
    ''' </summary>
    Private Sub DomainUpDown1_SelectedItemChanged(sender As Object, e As EventArgs) Handles DomainUpDown1.SelectedItemChanged, DomainUpDown1.TextChanged

        ' Tomato is the default, so text matching none of the three items leaves the control red
        ' and writes no filter value.
        DomainUpDown1.BackColor = Color.Tomato
        If DomainUpDown1.Text = "Inaktiv" Then DomainUpDown1.BackColor = Color.Tomato : utgangsfilter(aktivtutgangssystem, 13) = 0

        If DomainUpDown1.Text = "Aktiv" Then utgangsfilter(aktivtutgangssystem, 13) = 1 : DomainUpDown1.BackColor = Color.Lime

        If DomainUpDown1.Text = "Grupp" Then NumericUpDown1.Visible = True Else NumericUpDown1.Visible = False

        If DomainUpDown1.Text = "Grupp" Then
            utgangsfilter(aktivtutgangssystem, 13) = 2
            DomainUpDown1.BackColor = Color.Cyan
        End If


        ' check_knappar_farg runs check_filter_ok again, so the enable check runs twice per change
        ' with the same outcome.
        check_filter_ok()
        check_knappar_farg()
    End Sub

    ''' <summary>
    ''' Stores the group size in utgangsfilter_grupp slot 13. The designer limits NumericUpDown1 to
    ''' 0 through 30 with the default minimum, so the value always fits CByte.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1.ValueChanged
        utgangsfilter_grupp(aktivtutgangssystem, 13) = CByte(NumericUpDown1.Value)
    End Sub

    ''' <summary>
    ''' RadioButton6 and RadioButton5 are a hidden pair. Each handler acts only when its own button
    ''' becomes checked, so the flag for the active system ends True for Standard and False for
    ''' Komprimerad.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked = True Then antal_sekvenstyper_utgangsram_typning(aktivtutgangssystem) = True

    End Sub

    ''' <summary>
    ''' The uncheck event of either button writes nothing; only the newly checked one sets the flag.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked = True Then antal_sekvenstyper_utgangsram_typning(aktivtutgangssystem) = False

    End Sub

    ''' <summary>
    ''' Restricts typing to 1, 2, x, X, backspace and Enter. Enter works as the add command, with a
    ''' 50-entry limit, the same empty and duplicate checks as Button1_Click, and uppercasing on
    ''' entry.
    ''' </summary>
    Private Sub TextBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox1.KeyPress
        ' For any other key the handler overwrites KeyChar and returns, so the key never reaches
        ' the box.
        If Not (Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Or e.KeyChar = "1" Or e.KeyChar = "2" Or e.KeyChar = "x" Or e.KeyChar = "X" Or e.KeyChar = "2") Then
            e.KeyChar = ""
            Exit Sub
        End If

        If e.KeyChar = ControlChars.Cr Then
            ' More than 49 items means the list already holds 50, so Enter only shows the message.
            If ListBox1.Items.Count > 49 Then
                MsgBox("Progammet kan hantera max 50 olika sekvenstyper för varje utgångssystem", vbExclamation, "Maxvärde nådd")
                Exit Sub
            End If
            If Len(TextBox1.Text) = 0 Then TextBox1.Focus() : TextBox1.SelectAll() : Exit Sub

            For a = 1 To ListBox1.Items.Count
                ' Uppercased comparison, so x and X count as the same sign here.
                If ListBox1.Items(a - 1) = UCase(TextBox1.Text) Then

                    TextBox1.Focus() : TextBox1.SelectAll() : Exit Sub
                End If
            Next

            ListBox1.Items.Add(UCase(TextBox1.Text))

            antal_sekvenstyp_utgangsram(aktivtutgangssystem) = CInt(ListBox1.Items.Count)

            ' The slot first gets the text as typed, for example 1x2, but check_sekvenstyp on the
            ' next step rewrites it from the list as 1X2.
            sekvenstyp_utgangsram(aktivtutgangssystem, ListBox1.Items.Count) = TextBox1.Text

            sekvenstyp_utgangsram_II(aktivtutgangssystem, ListBox1.Items.Count) = ""

            check_sekvenstyp()

            TextBox1.Focus() : TextBox1.SelectAll()
            ' Stopparedutgang runs after the resync here, the reverse of the order in
            ' Button1_Click.
            Form2.Stopparedutgang()

        End If

    End Sub

    ''' <summary>
    ''' Applies the same 50-entry limit as the Enter path, then writes the box text into the slot
    ''' numbered by the current list count without adding a list item. Example: with 2 listed, slot
    ''' 2 gets the text and check_sekvenstyp puts list item 2 back; with an empty list, slot 0 gets
    ''' the text and keeps it.
    ''' </summary>
    Private Sub Button65_Click(sender As Object, e As EventArgs)
        If ListBox1.Items.Count > 49 Then
            MsgBox("Progammet kan hantera max 50 olika sekvenstyper för varje utgångssystem", vbExclamation, "Maxvärde nådd")
            Exit Sub
        End If

        antal_sekvenstyp_utgangsram(aktivtutgangssystem) = CInt(ListBox1.Items.Count)

        sekvenstyp_utgangsram(aktivtutgangssystem, ListBox1.Items.Count) = TextBox1.Text

        check_sekvenstyp()
        TextBox1.Focus() : TextBox1.SelectAll()
    End Sub

    ''' <summary>
    ''' Writes the active system's sequences to a .sekv1 text file in the Filter folder under
    ''' exePath: the first line is the list count, then one line per slot from 1 up to that count.
    ''' It reads the slots rather than ListBox1, relying on check_sekvenstyp having kept them equal.
    ''' </summary>
    Private Sub Button105_Click(sender As Object, e As EventArgs) Handles Button105.Click
        ' Closes file number 1 first, so FileOpen below can reuse it if an earlier save or load
        ' left it open.
        FileClose(1)


        ' Errors before the file is opened jump to label 1, whose Resume Next continues at the
        ' statement after the one that failed; open and write errors close file number 1 and show a
        ' message.
        On Error GoTo 1
        DirCreate(exePath & "\Filter")
        SaveFileDialog1.Filter = "Sekvenser(*.sekv1)|*.sekv1"
        SaveFileDialog1.FilterIndex = 2
        ' The dialog starts in the Filter folder under exePath, for which DirCreate was just
        ' called; RestoreDirectory puts the process's current directory back after the dialog
        ' closes.
        SaveFileDialog1.InitialDirectory = exePath & "\Filter"
        SaveFileDialog1.RestoreDirectory = True


        ' vbCancel has the same value as DialogResult.Cancel, so only a cancelled dialog skips the
        ' writing.
        If SaveFileDialog1.ShowDialog <> vbCancel Then

            ' OpenMode.Output creates or truncates the chosen file.
            On Error GoTo 2
            FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)

            PrintLine(1, CInt(ListBox1.Items.Count))
            For rad = 1 To CInt(ListBox1.Items.Count)
                PrintLine(1, sekvenstyp_utgangsram(aktivtutgangssystem, rad))

            Next
            FileClose(1)

        End If


        ' Runs after both a save and a cancel, repainting the filter state either way.
        check_sekvenstyp()
        Exit Sub
1:
        Resume Next
        If OpenFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.Cancel Then OpenFileDialog1.Dispose()
        Exit Sub
2:
        FileClose(1)
        MsgBox("Filen kunde inte sparas", vbExclamation, "Fel")
    End Sub

    ''' <summary>
    ''' Reads a .sekv1 file in the layout written by Button105_Click and appends its sequences to
    ''' the current list, skipping any already held in slots 1 up to the list count, then rewrites
    ''' the slots with check_sekvenstyp. The list receives each new line uppercased.
    ''' </summary>
    Private Sub Button106_Click(sender As Object, e As EventArgs) Handles Button106.Click
        ' Releases file number 1 if an earlier save left it open, so FileOpen below can take it.
        FileClose(1)


        ' Errors before the file is opened jump to label 1, whose Resume Next continues at the
        ' statement after the failing one; open and read errors end the load with a message.
        On Error GoTo 1

        ' rad, hito and hitta are Bytes, so the loop counter and the count read from the file are
        ' held as values from 0 to 255.
        Dim rad, hito As Byte
        Dim rad_string As String
        Dim hitta As Byte


        DirCreate(exePath & "\Filter")
        OpenFileDialog1.Filter = "Sekvenser(*.sekv1)|*.sekv1"
        OpenFileDialog1.FilterIndex = 2
        OpenFileDialog1.InitialDirectory = exePath & "\Filter"
        OpenFileDialog1.RestoreDirectory = True
        OpenFileDialog1.FileName = ""

        ' A cancelled dialog skips straight to FileClose(1) and leaves the list unchanged.
        If OpenFileDialog1.ShowDialog <> vbCancel Then
            On Error GoTo 2
            FileOpen(1, OpenFileDialog1.FileName, OpenMode.Input)

            ' The first line is the entry count; the string from LineInput is converted to Byte on
            ' assignment.
            hito = LineInput(1)

            ' The stored count takes the file's value here; check_sekvenstyp at the end replaces
            ' it with the real list count.
            antal_sekvenstyp_utgangsram(aktivtutgangssystem) = hito
            For rad = 1 To hito
                ' Checked before each line is read. Once the list holds 50 items the file is
                ' closed and the loop ends, so the final resync still runs.
                If ListBox1.Items.Count > 49 Then
                    MsgBox("Progammet kan hantera max 50 olika filtertyper för grundramen", vbExclamation, "Maxvärde nådd")
                    FileClose(1)
                    Exit For
                End If
                rad_string = LineInput(1)

                ' Reset for each line and set to 1 when any current slot already holds the same
                ' text.
                hitta = 0
                For a = 1 To ListBox1.Items.Count
                    If sekvenstyp_utgangsram(aktivtutgangssystem, a) = rad_string Then hitta = 1

                Next
                If hitta = 0 Then
                    ' New entries go to the slot after the list's Count, so stored entries are
                    ' kept; check_sekvenstyp at the end renumbers the slots from the list.
                    sekvenstyp_utgangsram(aktivtutgangssystem, ListBox1.Items.Count + 1) = rad_string
                    ListBox1.Items.Add(UCase(rad_string))

                End If
            Next
            ' Stopparedutgang and the resync run here when a file was chosen and read, also when
            ' the size limit ended the loop; after a read error label 2 runs them.
            Form2.Stopparedutgang()
            check_sekvenstyp()

        End If
        FileClose(1)
        Exit Sub
1:
        Resume Next
        If OpenFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.Cancel Then OpenFileDialog1.Dispose()
        FileClose(1)
        Exit Sub
2:
        FileClose(1)
        Form2.Stopparedutgang()
        check_sekvenstyp()
        MsgBox("Filen kunde inte läsas", vbExclamation, "Fel")
    End Sub
    ''' <summary>
    ''' RadioButton1 and RadioButton2 sit on the hidden Panel4; their handlers write 1 or 2 to
    ''' sekvens_filtreringstyp_utgangsram for the active system.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged_1(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        sekvens_filtreringstyp_utgangsram(aktivtutgangssystem) = 1

    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        sekvens_filtreringstyp_utgangsram(aktivtutgangssystem) = 2


    End Sub

    ''' <summary>
    ''' Clicking either up-down calls Stopparedutgang, apart from the value-change handlers above.
    ''' </summary>
    Private Sub DomainUpDown1_Click(sender As Object, e As EventArgs) Handles DomainUpDown1.Click
        Form2.Stopparedutgang()
    End Sub

    Private Sub NumericUpDown1_Click(sender As Object, e As EventArgs) Handles NumericUpDown1.Click
        Form2.Stopparedutgang()
    End Sub

    Private Sub Panel3_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    ''' <summary>
    ''' Full reset for the active system: clears all 51 count flags and button colours, then
    ''' check_sekvens zeroes the sequence count and the filter. Only after that are ListBox1 and
    ''' the input box cleared.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click


        For a = 0 To 50
            antal_sekvenstyper_utgangsram(aktivtutgangssystem, a) = False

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
        ' check_sekvens runs while the list still holds its items, so its copy loop writes them
        ' back into the sequence slots it has just blanked; every reader stops at the count, which
        ' it leaves at 0.
        check_sekvens()

        ListBox1.Items.Clear()
        TextBox1.Text = ""
        TextBox1.Focus()
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Clears utgangsfilter slot 13 and all 51 count flags for the active system, and copies the
    ''' current list into sekvenstyp_utgangsram from slot 1, as check_sekvenstyp does. The sequence
    ''' count and ListBox1 stay intact.
    ''' The final check_knappar_farg finds no marked count and disables the filter up-downs.
    ''' </summary>
    Public Sub check_sekvens1()
        utgangsfilter(aktivtutgangssystem, 13) = 0
        For a = 0 To 50
            antal_sekvenstyper_utgangsram(aktivtutgangssystem, a) = False

        Next
        For a = 1 To ListBox1.Items.Count
            ' Entries above the list count keep their old values.
            sekvenstyp_utgangsram(aktivtutgangssystem, a) = ListBox1.Items(a - 1)

        Next

        check_knappar_farg()
    End Sub
    ''' <summary>
    ''' Works like check_sekvens1 but first blanks sequence slots 1 to 50 and sets the sequence
    ''' count to 0. ListBox1 is not cleared here, so it still supplies the items copied back into
    ''' the slots, which the zero count leaves unread.
    ''' </summary>
    Public Sub check_sekvens()

        For a = 1 To 50
            sekvenstyp_utgangsram(aktivtutgangssystem, a) = ""
            ' Set on every pass; the count is 0 once the loop ends.
            antal_sekvenstyp_utgangsram(aktivtutgangssystem) = 0
        Next
        utgangsfilter(aktivtutgangssystem, 13) = 0
        For a = 0 To 50
            antal_sekvenstyper_utgangsram(aktivtutgangssystem, a) = False

        Next
        For a = 1 To ListBox1.Items.Count
            sekvenstyp_utgangsram(aktivtutgangssystem, a) = ListBox1.Items(a - 1)

        Next

        check_knappar_farg()
    End Sub

    ''' <summary>
    ''' Clears only the count selection: all 51 flags and button colours return to unmarked, then
    ''' check_sekvens1 turns the filter off. The listed sequences and their slots stay as they are.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

        For a = 0 To 50
            antal_sekvenstyper_utgangsram(aktivtutgangssystem, a) = False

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
        ' Stopparedutgang runs before the reset helper here, while PictureBox2_Click calls it
        ' last, after clearing the list.
        Form2.Stopparedutgang()
        check_sekvens1()
    End Sub

    Private Sub Panel9_Paint(sender As Object, e As PaintEventArgs) Handles Panel9.Paint

    End Sub
End Class
