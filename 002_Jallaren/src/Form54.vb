''' <summary>
''' Lets the user build, per output system (indexed by aktivtutgangssystem), a list of sequence
''' types typed from 1, 2 and X, toggle which inverse counts 0 to 50 are allowed, and pick the
''' filter mode. ListBox1 is the working copy of the types; check_sekvenstyp copies it into
''' inverser_utgangsram (1-based slots) and antal_inverser_utgangsram (the count), so it follows
''' every list or flag change. It then runs check_knappar_farg and check_filter_ok, which recolour a
''' Form18 button and enable the mode selector only while some allowed-count flag is set. Edits call
''' Form2.Stopparedutgang first, and lists travel to and from count-prefixed text files.
''' </summary>
Public Class Form54

    ''' <summary>
    ''' Sets Form18.Button14 gold when the filter mode in utgangsfilter slot 15 for the active
    ''' system is nonzero (Aktiv is 1, Grupp is 2) and whitesmoke when it is 0. It then clears
    ''' utgangsramsreduceringklar and re-checks whether the filter may stay on. Every list or flag
    ''' change reaches this method through check_sekvenstyp.
    ''' </summary>
    Sub check_knappar_farg()

        If utgangsfilter(aktivtutgangssystem, 15) > 0 Then

            Form18.Button14.BackColor = Color.Gold

        Else
            Form18.Button14.BackColor = Color.WhiteSmoke
        End If


        ' Reset to False on every call, so code elsewhere that reads this flag sees it cleared
        ' after any change made on this form.
        utgangsramsreduceringklar = False


        ' Called last so that the enabled state of the mode selector follows the current flags;
        ' this call may reset slot 15 to 0.
        check_filter_ok()
    End Sub
    ''' <summary>
    ''' Enables the mode selector only while at least one of the 51 allowed-inverse flags (indices 0
    ''' to 50) of the active system is set. With none set, it disables both up-down controls, shows
    ''' Inaktiv and forces slot 15 to 0, so the filter can never stay Aktiv or Grupp with no allowed
    ''' count.
    ''' </summary>
    Sub check_filter_ok()

        ' Disabled first; it is re-enabled below only if the scan finds a set flag.
        DomainUpDown1.Enabled = False

        ' Found-flag marker: 0 on entry as a fresh local and 1 once any flag is true. The loop
        ' keeps scanning after a hit, but the result is the same.
        Dim v1 As Byte

        ' Indices 0 to 50 match the 51 number buttons, from Button4 (caption 0) to Button54
        ' (caption 50).
        For v = 0 To 50
            If antal_inversertyper_utgangsram(aktivtutgangssystem, v) = True Then
                v1 = 1
            End If
        Next

        If v1 = 1 Then
            DomainUpDown1.Enabled = True
            NumericUpDown1.Enabled = True
        Else

            ' Example: the user turns off the last gold number button. The scan finds no flag, so
            ' the selector greys out, reads Inaktiv, and slot 15 drops from 1 or 2 to 0.
            DomainUpDown1.Enabled = False
            NumericUpDown1.Enabled = False
            DomainUpDown1.Text = "Inaktiv"
            utgangsfilter(aktivtutgangssystem, 15) = 0


        End If


    End Sub


    ''' <summary>
    ''' Adds the typed sequence type to the list and to the shared arrays for the active system. The
    ''' checks run in order: the 50-entry cap, then empty input, then duplicates. Each rejection
    ''' returns early; only the cap shows a message, and the other two refocus the box. A rejected
    ''' entry leaves all state untouched.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Count > 49 means 50 types are already stored; this form uses slots 1 to 50 of
        ' inverser_utgangsram.
        If ListBox1.Items.Count > 49 Then
            MsgBox("Progammet kan hantera max 50 olika sekvenstyper för varje utgångssystem", MsgBoxStyle.Exclamation, "Maxvärde nådd")
            Exit Sub
        End If

        ' Empty input only reselects the box and shows no message.
        If Len(TextBox1.Text) = 0 Then

            TextBox1.Focus()
            TextBox1.SelectAll()
            Exit Sub

        End If

        ' The loop runs 1-based over the 0-based Items, hence s14 - 1. A Single counter works
        ' because whole values convert exactly to the index.
        Dim s14 As Single
        For s14 = 1 To ListBox1.Items.Count
            ' Items are stored upper-cased, so comparing against UCase of the input treats 1x2 and
            ' 1X2 as the same type.
            If ListBox1.Items(s14 - 1) = UCase(TextBox1.Text) Then
                TextBox1.Focus()
                TextBox1.SelectAll()
                Exit Sub
            End If
        Next

        ' The new type goes at the end of the list, and its 1-based slot equals the new Count.
        ' With two types already listed, it lands in slot 3.
        ListBox1.Items.Add(UCase(TextBox1.Text))
        antal_inverser_utgangsram(aktivtutgangssystem) = ListBox1.Items.Count
        Form2.Stopparedutgang()
        inverser_utgangsram(aktivtutgangssystem, ListBox1.Items.Count) = UCase(TextBox1.Text)

        ' Rewrites every slot from the list and refreshes the colour and filter state, so the
        ' arrays match ListBox1 after the add.
        check_sekvenstyp()


        ' Focus plus full selection lets the next type be typed straight over the previous one.
        TextBox1.Focus()
        TextBox1.SelectAll()
    End Sub
    ''' <summary>
    ''' Re-syncs the shared arrays from ListBox1 and refreshes derived state; callers run it after
    ''' any change to the list or the flags. It zeroes antal_tvingat slot 15, updates colours and
    ''' filter availability, copies list item i - 1 into inverser_utgangsram slot i, and finally
    ''' stores the count.
    ''' </summary>
    Sub check_sekvenstyp()

        antal_tvingat(15) = 0
        check_knappar_farg()


        Dim s14 As Single


        ' Only slots 1 to Count are written, and slots above the count keep what they held, so
        ' readers must stop at antal_inverser_utgangsram. Example: three types A, B and C become
        ' slots 1, 2 and 3 with a count of 3.
        For s14 = 1 To ListBox1.Items.Count
            inverser_utgangsram(aktivtutgangssystem, s14) = ListBox1.Items(s14 - 1)
        Next

        ' Written from the same Count that bounded the copy, so the stored count matches the slots
        ' just filled.
        antal_inverser_utgangsram(aktivtutgangssystem) = ListBox1.Items.Count

    End Sub
    ''' <summary>
    ''' Toggles allowed-inverse flag 0 for the active system. Every button from Button4 to Button54
    ''' repeats this pattern with an index equal to its number minus 4, which matches its caption.
    ''' Gold shows the flag set and white shows it cleared.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim v As Byte
        Dim v1 As Byte

        ' Requires an output frame: at least one of the three mark columns (1 to 3) must be true
        ' in some row from 1 to spelobjekt. Otherwise the click only shows a message. With
        ' spelobjekt at 0 the loop does not run and the message always appears.
        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        ' Flips the stored flag and the button colour together, so the colour reflects the flag
        ' for the active system.
        If antal_inversertyper_utgangsram(aktivtutgangssystem, 0) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 0) = True
            Button4.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 0) = False
            Button4.BackColor = Color.White
        End If
        ' Stopparedutgang runs before check_sekvenstyp, which ends in check_filter_ok. Clearing
        ' the last set flag therefore disables the mode selector and resets slot 15 to 0.
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Button5 (caption 1) toggles allowed-inverse flag 1 for the active system, with the same
    ''' frame check and refresh order as Button4.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 1) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 1) = True
            Button5.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 1) = False
            Button5.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 2 (Button6): with a frame present, a first click sets the flag and turns the button
    ''' gold, and a second click clears both.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 2) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 2) = True
            Button6.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 2) = False
            Button6.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 3: v1 is a fresh local that starts at 0 on each click, so the frame check is redone
    ''' every time rather than remembered.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 3) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 3) = True
            Button7.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 3) = False
            Button7.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 4: the flag is stored per active system, so a different aktivtutgangssystem addresses a
    ''' different flag. The colours here change only on a click or a reset picture.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 4) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 4) = True
            Button8.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 4) = False
            Button8.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 5, following Button4: with no frame marks, the click shows the message and leaves both
    ''' flag and colour unchanged.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 5) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 5) = True
            Button9.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 5) = False
            Button9.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 6: check_sekvenstyp at the end also zeroes antal_tvingat slot 15 and rewrites the
    ''' sequence slots, not just the colours.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 6) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 6) = True
            Button10.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 6) = False
            Button10.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 7, same toggle; caption, index and button number minus 4 all agree (11 - 4 = 7).
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 7) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 7) = True
            Button11.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 7) = False
            Button11.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 8: setting it can re-enable the mode selector through check_filter_ok, since one set
    ''' flag is enough.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 8) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 8) = True
            Button12.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 8) = False
            Button12.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 9, toggled as in Button4; only the frame test can stop the click.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 9) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 9) = True
            Button13.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 9) = False
            Button13.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 10, on this form's own Button14, which is a different control from the Form18.Button14
    ''' coloured by check_knappar_farg.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 10) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 10) = True
            Button14.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 10) = False
            Button14.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 11; the second row of the grid starts here, after the first row's Button4 to Button14
    ''' covering 0 to 10.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click

        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 11) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 11) = True
            Button15.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 11) = False
            Button15.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 12: the loop over rows 1 to spelobjekt keeps going after a hit, and v1 only ever moves
    ''' from 0 to 1.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 12) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 12) = True
            Button16.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 12) = False
            Button16.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 13, using the standard sequence of frame gate, toggle, Stopparedutgang and then
    ''' check_sekvenstyp.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 13) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 13) = True
            Button17.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 13) = False
            Button17.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 14: clearing it when it is the only set flag makes check_filter_ok reset the mode to
    ''' Inaktiv.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click

        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 14) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 14) = True
            Button18.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 14) = False
            Button18.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 15. The index matches slot 15 of utgangsfilter and antal_tvingat, but this handler
    ''' writes only to antal_inversertyper_utgangsram.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 15) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 15) = True
            Button19.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 15) = False
            Button19.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 16. Gold marks set and white marks cleared, the same white that the reset pictures
    ''' restore.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click

        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 16) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 16) = True
            Button20.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 16) = False
            Button20.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 17, toggled only when column 1, 2 or 3 is marked for some row of the active system.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 17) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 17) = True
            Button21.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 17) = False
            Button21.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 18; like every number button, it calls Stopparedutgang before re-syncing.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 18) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 18) = True
            Button22.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 18) = False
            Button22.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 19: the toggle reads the stored flag, not the button colour, to decide which way to
    ''' flip.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 19) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 19) = True
            Button23.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 19) = False
            Button23.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 20, the last button of the second row (Button15 to Button24 cover 11 to 20).
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 20) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 20) = True
            Button24.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 20) = False
            Button24.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 21, the first of the third row (Button25 to Button34 cover 21 to 30).
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 21) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 21) = True
            Button25.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 21) = False
            Button25.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 22: the click changes no sequence type, yet check_sekvenstyp still recopies ListBox1
    ''' into the slots.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 22) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 22) = True
            Button26.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 22) = False
            Button26.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 23, same pattern; the index is 27 - 4.
    ''' </summary>
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 23) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 23) = True
            Button27.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 23) = False
            Button27.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 24: setting a flag when none was set re-enables the selector but does not change the
    ''' mode held in slot 15.
    ''' </summary>
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 24) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 24) = True
            Button28.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 24) = False
            Button28.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 25, toggled through the shared gate and refresh.
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 25) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 25) = True
            Button29.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 25) = False
            Button29.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 26: the frame message stops the click before anything is written.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 26) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 26) = True
            Button30.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 26) = False
            Button30.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 27; Stopparedutgang runs whether the flag is being set or cleared.
    ''' </summary>
    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 27) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 27) = True
            Button31.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 27) = False
            Button31.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 28: two clicks return the flag and colour to their starting state, provided a frame
    ''' exists both times.
    ''' </summary>
    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 28) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 28) = True
            Button32.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 28) = False
            Button32.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 29, same toggle and refresh as Button4.
    ''' </summary>
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click

        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 29) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 29) = True
            Button33.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 29) = False
            Button33.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 30, the end of the third row.
    ''' </summary>
    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 30) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 30) = True
            Button34.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 30) = False
            Button34.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 31, the start of the fourth row (Button35 to Button44 cover 31 to 40).
    ''' </summary>
    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click

        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 31) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 31) = True
            Button35.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 31) = False
            Button35.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 32 for the active system; indexing the arrays by aktivtutgangssystem keeps each
    ''' system's flags apart.
    ''' </summary>
    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 32) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 32) = True
            Button36.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 32) = False
            Button36.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 33: check_filter_ok scans 0 to 50, so this flag counts toward enabling the selector
    ''' like any other.
    ''' </summary>
    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 33) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 33) = True
            Button37.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 33) = False
            Button37.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 34, gated on the output frame as in Button4.
    ''' </summary>
    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click

        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 34) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 34) = True
            Button38.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 34) = False
            Button38.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 35; after the toggle, check_knappar_farg recolours Form18.Button14 from slot 15.
    ''' </summary>
    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 35) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 35) = True
            Button39.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 35) = False
            Button39.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 36, same pattern (40 - 4 = 36).
    ''' </summary>
    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 36) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 36) = True
            Button40.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 36) = False
            Button40.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 37: every successful click sets utgangsramsreduceringklar to False through
    ''' check_knappar_farg.
    ''' </summary>
    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 37) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 37) = True
            Button41.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 37) = False
            Button41.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 38, toggled like the others.
    ''' </summary>
    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click

        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 38) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 38) = True
            Button42.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 38) = False
            Button42.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 39. The message path exits before Stopparedutgang, so that call is skipped when no
    ''' frame exists.
    ''' </summary>
    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 39) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 39) = True
            Button43.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 39) = False
            Button43.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 40, the last of the fourth row.
    ''' </summary>
    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 40) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 40) = True
            Button44.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 40) = False
            Button44.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 41, the first of the fifth row (Button45 to Button54 cover 41 to 50).
    ''' </summary>
    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click

        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 41) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 41) = True
            Button45.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 41) = False
            Button45.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 42, same toggle and refresh.
    ''' </summary>
    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 42) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 42) = True
            Button46.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 42) = False
            Button46.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 43: the shared arrays change directly, with no confirmation prompt.
    ''' </summary>
    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 43) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 43) = True
            Button47.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 43) = False
            Button47.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 44; the new state shows at once through the button colour.
    ''' </summary>
    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 44) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 44) = True
            Button48.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 44) = False
            Button48.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 45, following the Button4 sequence.
    ''' </summary>
    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 45) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 45) = True
            Button49.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 45) = False
            Button49.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 46; check_sekvenstyp zeroes antal_tvingat slot 15 on each toggle.
    ''' </summary>
    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 46) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 46) = True
            Button50.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 46) = False
            Button50.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 47, same gate and toggle.
    ''' </summary>
    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click

        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 47) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 47) = True
            Button51.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 47) = False
            Button51.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 48 (52 - 4).
    ''' </summary>
    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 48) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 48) = True
            Button52.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 48) = False
            Button52.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 49, the second-highest index.
    ''' </summary>
    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click

        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 49) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 49) = True
            Button53.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 49) = False
            Button53.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Flag 50, the highest index and the last one covered by check_filter_ok's 0 to 50 scan.
    ''' </summary>
    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        Dim v As Byte
        Dim v1 As Byte

        For v = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, v, 1) = True Or utgangssystem(aktivtutgangssystem, v, 2) = True Or utgangssystem(aktivtutgangssystem, v, 3) = True Then v1 = 1
        Next
        If v1 = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antal_inversertyper_utgangsram(aktivtutgangssystem, 50) = False Then
            antal_inversertyper_utgangsram(aktivtutgangssystem, 50) = True
            Button54.BackColor = Color.Gold
        Else
            antal_inversertyper_utgangsram(aktivtutgangssystem, 50) = False
            Button54.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Clears all sequence types after confirmation: the Yes branch empties the list and text box,
    ''' calls Stopparedutgang and blanks the stored types and count; No changes nothing. The flags
    ''' in antal_inversertyper_utgangsram are left alone, so the number buttons keep their colours.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        If MsgBox("Vill du radera alla sekvenstyper", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Radera allt") = vbYes Then
            ListBox1.Items.Clear()
            TextBox1.Text = ""

            TextBox1.Focus()

            Form2.Stopparedutgang()

            ' Blanks inverser_utgangsram slots 1 to 50 and sets the count to 0. Slot 0 is not
            ' touched, and check_sekvenstyp is not called here.
            For v = 1 To 50
                inverser_utgangsram(aktivtutgangssystem, v) = ""
                antal_inverser_utgangsram(aktivtutgangssystem) = 0
            Next
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected sequence type after confirmation, then re-syncs the shared arrays from
    ''' the list and refreshes colours and filter state. The refresh steps after End If run on
    ''' either answer.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' With nothing selected the handler returns at once. Any runtime error jumps to hell.
        ' Its Resume Next continues with the statement after the failing one, so this handler does
        ' not throw to its caller.
        On Error GoTo hell

        Dim s14 As String = ListBox1.SelectedIndex
        If ListBox1.SelectedIndex < 0 Then Exit Sub
        Dim trr As Byte
        If MsgBox("Vill du radera " & ListBox1.Items(ListBox1.SelectedIndex) & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Radera allt") = vbYes Then

            ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)


            TextBox1.Text = ""
            TextBox1.Focus()
            ' The count follows the list first, and the check_sekvenstyp call below then rewrites
            ' slots 1 to Count from the remaining items. Example: removing B from A, B, C leaves a
            ' count of 2, with slots 1 and 2 holding A and C.
            antal_inverser_utgangsram(aktivtutgangssystem) = ListBox1.Items.Count
            For v = 1 To antal_inverser_utgangsram(aktivtutgangssystem)
                inverser_utgangsram(aktivtutgangssystem, ListBox1.Items.Count) = ListBox1.Items(v - 1)
            Next

        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()

        TextBox1.Focus()
        TextBox1.SelectAll()
        ' Repeats the colour and filter refresh already done inside check_sekvenstyp; it
        ' re-derives the same state from the same arrays.
        check_knappar_farg()
        Form2.Stopparedutgang()
        Exit Sub
hell:
        Resume Next
    End Sub

    ''' <summary>
    ''' Maps the selector text to the filter mode in utgangsfilter slot 15: Inaktiv is 0 (tomato),
    ''' Aktiv is 1 (lime) and Grupp is 2 (cyan). Tomato is set first, so text matching none of the
    ''' three leaves the colour tomato and the mode unchanged.
    ''' TextChanged is joined too: when code sets the text, Mono raises only TextChanged and Windows
    ''' raises both, each storing the same mode.
    ''' </summary>
    Private Sub DomainUpDown1_SelectedItemChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DomainUpDown1.SelectedItemChanged, DomainUpDown1.TextChanged

        DomainUpDown1.BackColor = Color.Tomato

        If DomainUpDown1.Text = "Inaktiv" Then
            DomainUpDown1.BackColor = Color.Tomato
            utgangsfilter(aktivtutgangssystem, 15) = 0
        End If

        If DomainUpDown1.Text = "Aktiv" Then
            utgangsfilter(aktivtutgangssystem, 15) = 1
            DomainUpDown1.BackColor = Color.Lime
        End If

        ' NumericUpDown1 is shown only in Grupp mode; the Else hides it for both other modes.
        If DomainUpDown1.Text = "Grupp" Then
            NumericUpDown1.Visible = True

            utgangsfilter(aktivtutgangssystem, 15) = 2
            DomainUpDown1.BackColor = Color.Cyan
        Else
            NumericUpDown1.Visible = False

        End If

        ' check_filter_ok runs before check_knappar_farg, so if no inverse flag is set, the reset
        ' of slot 15 to 0 is already in place when the Form18 colour is chosen.
        check_filter_ok()
        check_knappar_farg()
    End Sub

    ''' <summary>
    ''' Keeps the group value in utgangsfilter_grupp slot 15 for the active system. The designer
    ''' limits the control to 0 to 30, and the control is visible only in Grupp mode.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        utgangsfilter_grupp(aktivtutgangssystem, 15) = NumericUpDown1.Value
    End Sub

    ''' <summary>
    ''' Writes True only when Standard becomes checked. The unchecking event does nothing here, so
    ''' only RadioButton5's handler writes False.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked = True Then
            antal_inverser_utgangsram_typning(aktivtutgangssystem) = True

        End If
    End Sub

    ''' <summary>
    ''' The counterpart of RadioButton6: it writes False only when this button becomes checked.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked = True Then
            antal_inverser_utgangsram_typning(aktivtutgangssystem) = False

        End If
    End Sub

    ''' <summary>
    ''' Restricts typing to 1, 2, X in either case, Backspace and Enter, and treats Enter like the
    ''' OK button. Other keys are replaced with Chr(0), which makes the text box drop the character.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Keys.Back and Keys.Return have the codes 8 and 13, the same as the Backspace and Enter
        ' characters, so Asc of the key character can be compared with them.
        If Not (Asc(e.KeyChar) = Keys.Back Or Asc(e.KeyChar) = Keys.Return Or e.KeyChar = "1" Or e.KeyChar = "2" Or e.KeyChar = "x" Or e.KeyChar = "X" Or e.KeyChar = "2") Then
            e.KeyChar = Chr(0)
            Exit Sub
        End If

        ' Enter runs the same cap, empty and duplicate checks as Button1_Click, in the same order.
        If e.KeyChar = Chr(Keys.Return) Then

            If ListBox1.Items.Count > 49 Then
                MsgBox("Progammet kan hantera max 50 olika sekvenstyper för varje utgångssystem", MsgBoxStyle.Exclamation, "Maxvärde nådd")
                Exit Sub
            End If

            If Len(TextBox1.Text) = 0 Then

                TextBox1.Focus()
                TextBox1.SelectAll()
                Exit Sub

            End If

            Dim s14 As Single
            For s14 = 1 To ListBox1.Items.Count
                If ListBox1.Items(s14 - 1) = UCase(TextBox1.Text) Then
                    TextBox1.Focus()
                    TextBox1.SelectAll()
                    Exit Sub
                End If
            Next

            ListBox1.Items.Add(UCase(TextBox1.Text))
            antal_inverser_utgangsram(aktivtutgangssystem) = ListBox1.Items.Count
            ' The slot takes the raw text rather than the upper-cased form. check_sekvenstyp below
            ' overwrites it with the upper-cased list item, so the stored value still ends up in
            ' upper case.
            inverser_utgangsram(aktivtutgangssystem, ListBox1.Items.Count) = TextBox1.Text
            Form2.Stopparedutgang()

            check_sekvenstyp()

            TextBox1.Focus()
            TextBox1.SelectAll()

        End If
    End Sub

    ''' <summary>
    ''' Applies the same 50-type cap as Button1_Click, stores the text at slot Count without
    ''' touching ListBox1, and then re-syncs the arrays from the list.
    ''' </summary>
    Private Sub Button65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ListBox1.Items.Count > 49 Then
            MsgBox("Progammet kan hantera max 50 olika sekvenstyper för varje utgångssystem", MsgBoxStyle.Exclamation, "Maxvärde nådd")
            Exit Sub
        End If

        antal_inverser_utgangsram(aktivtutgangssystem) = ListBox1.Items.Count
        inverser_utgangsram(aktivtutgangssystem, ListBox1.Items.Count) = TextBox1.Text
        check_sekvenstyp()


        TextBox1.Focus()
        TextBox1.SelectAll()
    End Sub

    Private Sub Form51_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' Saves the active system's sequence types to a .sekv1 text file in the Filter folder under
    ''' exePath. The first line holds the count, followed by slots 1 to Count of
    ''' inverser_utgangsram, one per line. For the types 1X2 and X11 the file reads 2, 1X2, X11.
    ''' Button106 reads this layout back.
    ''' </summary>
    Private Sub Button105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button105.Click
        ' File number 1 is closed first in case an earlier run left it open; save and load both
        ' use this same channel.
        FileClose(1)
        ' Errors before the file is opened jump to klar, whose Resume Next carries on at the
        ' following statement; open and write errors close file number 1 and show a message.
        On Error GoTo klar
        Dim v2ng As Byte
        Dim s232 As String = exePath & "\Filter"
        DirCreate(s232)
        SaveFileDialog1.InitialDirectory = exePath & "\Filter"

        On Error GoTo klar
        ' The single filter entry restricts the dialog to the .sekv1 pattern that the load handler
        ' also uses.
        SaveFileDialog1.Filter = "Sekvenser(*.sekv1)|*.sekv1"
        SaveFileDialog1.FilterIndex = 2
        SaveFileDialog1.RestoreDirectory = True

        If SaveFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then

            On Error GoTo skrivfel
            FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)
            ' The leading count tells Button106 how many type lines follow.
            PrintLine(1, ListBox1.Items.Count)
            ' Loops to the list count but writes from the shared array, which check_sekvenstyp
            ' keeps in step with ListBox1 for slots 1 to Count.
            For v2ng = 1 To ListBox1.Items.Count

                PrintLine(1, inverser_utgangsram(aktivtutgangssystem, v2ng))

            Next v2ng
        End If
        ' Reached on every path through the handler, including when the dialog branch is skipped.
        FileClose(1)

        Form2.Stopparedutgang()
        Exit Sub
klar:
        Resume Next
skrivfel:
        FileClose(1)
        MsgBox("Filen kunde inte sparas", MsgBoxStyle.Exclamation, "Fel")
    End Sub

    ''' <summary>
    ''' Loads sequence types from a .sekv1 file written by Button105 and appends the new ones to the
    ''' list. Types already present are skipped, and the list is not cleared first. After reading,
    ''' Stopparedutgang runs and check_sekvenstyp rebuilds the slots and the count from the list.
    ''' </summary>
    Private Sub Button106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button106.Click
        FileClose(1)
        ' Errors before the file is opened resume at the next statement; open and read errors,
        ' such as a count line that does not convert or a missing line, end the load with a
        ' message.
        On Error GoTo hell
        Dim s14 As Byte

        Dim s143 As String
        Dim v2ng As Byte
        Dim s232 As String = exePath & "\Filter"
        DirCreate(s232)
        OpenFileDialog1.InitialDirectory = exePath & "\Filter"
        OpenFileDialog1.Filter = "Sekvenser(*.sekv1)|*.sekv1"
        OpenFileDialog1.FilterIndex = 2
        If OpenFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' Opened for sequential input on channel 1; the FileClose(1) above ensures the channel
            ' is free.
            On Error GoTo lasfel
            FileOpen(1, OpenFileDialog1.FileName, OpenMode.Input)

            Dim s15 As Byte
            ' The first line is the count written by Button105. It is converted to Byte and bounds
            ' how many lines are read.
            s15 = LineInput(1)
            ' Set from the file here, then replaced by the list size when check_sekvenstyp runs at
            ' the end.
            antal_inverser_utgangsram(aktivtutgangssystem) = s15
            For v2ng = 1 To s15

                ' Checked before each line is read, so loading stops and the file is closed once
                ' the list already holds 50 entries; the resync after the loop still runs.
                If ListBox1.Items.Count > 49 Then
                    MsgBox("Progammet kan hantera max 50 olika filtertyper för grundramen", MsgBoxStyle.Exclamation, "Maxvärde nådd")
                    FileClose(1)
                    Exit For
                End If
                s143 = LineInput(1)
                Dim s145 As Byte = 0
                ' Looks for the line among the current slots 1 to Count; a match sets s145, and
                ' the line is skipped.
                For sa = 1 To ListBox1.Items.Count
                    If inverser_utgangsram(aktivtutgangssystem, sa) = s143 Then s145 = 1
                Next
                ' A new type goes into the slot after the list's Count, so stored entries are
                ' kept, and its upper-cased form is appended to ListBox1. check_sekvenstyp later
                ' rewrites the slots in list order.
                If s145 = 0 Then
                    inverser_utgangsram(aktivtutgangssystem, ListBox1.Items.Count + 1) = s143
                    ListBox1.Items.Add(UCase(s143))
                End If

            Next v2ng
            Form2.Stopparedutgang()
            ' Re-syncing from the list makes ListBox1 the final source. Example: an empty list
            ' plus a file reading 2, 1X2, X11 ends with slots 1 and 2 holding 1X2 and X11 and a
            ' count of 2.
            check_sekvenstyp()
        End If

        FileClose(1)
        Exit Sub
hell:
        Resume Next
lasfel:
        FileClose(1)
        Form2.Stopparedutgang()
        check_sekvenstyp()
        MsgBox("Filen kunde inte läsas", MsgBoxStyle.Exclamation, "Fel")
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both checking and unchecking, and this handler writes 1 in both
    ''' cases. RadioButton2's handler writes 2 in the same way.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged

        invers_filtreringstyp_utgangsram(aktivtutgangssystem) = 1

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        invers_filtreringstyp_utgangsram(aktivtutgangssystem) = 2

    End Sub

    ''' <summary>
    ''' Each click on one of the mode controls calls Form2.Stopparedutgang, separately from that
    ''' control's CheckedChanged or value handler.
    ''' </summary>
    Private Sub RadioButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.Click
        Form2.Stopparedutgang()
    End Sub

    Private Sub RadioButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.Click
        Form2.Stopparedutgang()
    End Sub

    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        Form2.Stopparedutgang()
    End Sub

    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Clicking the selector calls Stopparedutgang even when the selected item does not change.
    ''' </summary>
    Private Sub DomainUpDown1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DomainUpDown1.Click
        Form2.Stopparedutgang()
    End Sub

    Private Sub NumericUpDown1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.Click
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Resets the active system completely: clears all 51 allowed-inverse flags, empties the list
    ''' and text box, and whitens Button4 to Button54. Check_inverssekvens then clears the count and
    ''' the filter mode.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        For v = 0 To 50
            antal_inversertyper_utgangsram(aktivtutgangssystem, v) = False
        Next
        ' The list is cleared before Check_inverssekvens runs, so that routine's slot loop,
        ' bounded by ListBox1.Items.Count, finds 0 items and writes nothing. The count is still
        ' set to 0 there.
        ListBox1.Items.Clear()
        TextBox1.Text = ""

        TextBox1.Focus()

        ' Colours are reset by hand because the flags were cleared directly rather than through
        ' the number button handlers.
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

        ' Runs before Stopparedutgang. Its check_knappar_farg call ends in check_filter_ok, which
        ' finds every flag false, disables the selector and shows Inaktiv.
        Check_inverssekvens()
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Clears filter mode slot 15, the antal_inversertyper_utgangsram flags 0 to 50, the
    ''' inverser_utgangsram slots 1 to the list count, and the count, then refreshes colour and
    ''' filter state. The slot loop depends on the list's current size, so it blanks only as many
    ''' slots as the list holds when called.
    ''' </summary>
    Sub Check_inverssekvens()

        utgangsfilter(aktivtutgangssystem, 15) = 0

        Dim s14 As Single

        ' s14 is a Single, so 0 to 50 steps by 1.0 and each whole value indexes the array.
        For s14 = 0 To 50
            antal_inversertyper_utgangsram(aktivtutgangssystem, s14) = False
        Next
        For s14 = 1 To ListBox1.Items.Count
            inverser_utgangsram(aktivtutgangssystem, s14) = ""
        Next
        antal_inverser_utgangsram(aktivtutgangssystem) = 0
        check_knappar_farg()
    End Sub
    ''' <summary>
    ''' Applies the same resets of slot 15 and the antal_inversertyper_utgangsram flags as
    ''' Check_inverssekvens but leaves the sequence slots and the count alone. PictureBox2 uses it
    ''' to clear flags while keeping the list.
    ''' </summary>
    Sub Check_inverssekvens1()

        utgangsfilter(aktivtutgangssystem, 15) = 0

        Dim s14 As Integer

        For s14 = 0 To 50
            antal_inversertyper_utgangsram(aktivtutgangssystem, s14) = False
        Next
        check_knappar_farg()
    End Sub
    ''' <summary>
    ''' Clears only the 51 allowed-inverse flags and whitens their buttons, keeping the typed
    ''' sequence types. Here Stopparedutgang runs before Check_inverssekvens1, the reverse of
    ''' PictureBox1's order.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

        For v = 0 To 50
            antal_inversertyper_utgangsram(aktivtutgangssystem, v) = False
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

        Form2.Stopparedutgang()
        ' Its check_knappar_farg call finds no flag set, so check_filter_ok disables the selector
        ' and the mode stays 0.
        Check_inverssekvens1()
    End Sub


    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub

End Class
