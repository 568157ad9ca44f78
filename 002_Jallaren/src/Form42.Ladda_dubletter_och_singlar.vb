Partial Public Class Form42
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Paints Form14's six option buttons from the first six entries of
    ''' antalettor_dubletter_grundram, then has Form3 reload that screen and Form14 recheck the
    ''' flags. Flag i maps to Button(i + 1), so flags False, True, False, False, True, False turn
    ''' Button2 and Button5 gold and leave the other four white. The array needs at least six
    ''' elements: index 5 is always read, so a shorter array throws IndexOutOfRangeException before
    ''' any reload, with the buttons already whitened.
    ''' </summary>
    Sub Ladda_antal_ettor_dubletter_grundram()
        ' Every button is reset to white before any is painted, so an option deselected since the
        ' last load loses its gold. Without this pass a stale highlight would survive, because the
        ' If blocks below only ever set gold and never white.
        Form14.Button1.BackColor = Color.White
        Form14.Button2.BackColor = Color.White
        Form14.Button3.BackColor = Color.White
        Form14.Button4.BackColor = Color.White
        Form14.Button5.BackColor = Color.White
        Form14.Button6.BackColor = Color.White
        ' Each flag is tested on its own rather than in an ElseIf chain, so any number of options,
        ' from none to all six, can be highlighted at once; a False flag simply leaves its button
        ' at the white set above.
        If antalettor_dubletter_grundram(0) = True Then
            Form14.Button1.BackColor = Color.Gold
        End If

        If antalettor_dubletter_grundram(1) = True Then
            Form14.Button2.BackColor = Color.Gold
        End If

        If antalettor_dubletter_grundram(2) = True Then
            Form14.Button3.BackColor = Color.Gold
        End If

        If antalettor_dubletter_grundram(3) = True Then
            Form14.Button4.BackColor = Color.Gold
        End If

        If antalettor_dubletter_grundram(4) = True Then
            Form14.Button5.BackColor = Color.Gold
        End If

        If antalettor_dubletter_grundram(5) = True Then
            Form14.Button6.BackColor = Color.Gold
        End If

        ' The screen reload comes after all colours are set, and the check call comes last, so
        ' both run against the finished highlight state rather than a half-painted one.
        Form3.Laddaform14()
        Form14.check_antal_ettor_dubletter_grundram()
    End Sub

    ''' <summary>
    ''' Follows the same pattern on Form11 for the eight-option group held in
    ''' antal_ekt_singlar_grundram, but the button numbers run downward: flag i goes to Button(60 −
    ''' i), so index 0 is Button60 and index 7 is Button53. The range 53 to 60 does not overlap the
    ''' other Form11 groups handled below (1 to 8, 23 to 30, 38 to 45, 70 to 84), so loading this
    ''' group never disturbs their colours.
    ''' </summary>
    Sub Ladda_antal_ekt_singlar_grundram()
        Form11.Button60.BackColor = Color.White
        Form11.Button59.BackColor = Color.White
        Form11.Button58.BackColor = Color.White
        Form11.Button57.BackColor = Color.White
        Form11.Button56.BackColor = Color.White
        Form11.Button55.BackColor = Color.White
        Form11.Button54.BackColor = Color.White
        Form11.Button53.BackColor = Color.White
        ' Example: if only indices 2 and 7 are True, Button58 and Button53 turn gold, and
        ' Button60, 59, 57, 56, 55 and 54 stay white.
        If antal_ekt_singlar_grundram(0) = True Then
            Form11.Button60.BackColor = Color.Gold
        End If

        If antal_ekt_singlar_grundram(1) = True Then
            Form11.Button59.BackColor = Color.Gold
        End If

        If antal_ekt_singlar_grundram(2) = True Then
            Form11.Button58.BackColor = Color.Gold
        End If

        If antal_ekt_singlar_grundram(3) = True Then
            Form11.Button57.BackColor = Color.Gold
        End If

        If antal_ekt_singlar_grundram(4) = True Then
            Form11.Button56.BackColor = Color.Gold
        End If

        If antal_ekt_singlar_grundram(5) = True Then
            Form11.Button55.BackColor = Color.Gold
        End If

        If antal_ekt_singlar_grundram(6) = True Then
            Form11.Button54.BackColor = Color.Gold
        End If

        If antal_ekt_singlar_grundram(7) = True Then
            Form11.Button53.BackColor = Color.Gold
        End If

        ' Every Form11 loader calls Form3.Laddaform11, so loading several groups in a row reloads
        ' the screen once per group; the check that follows names only this group.
        Form3.Laddaform11()
        Form11.check_antal_ekt_singlar_grundram()
    End Sub

    ''' <summary>
    ''' Handles the widest Form11 group, fifteen flags from antal_1x2_singlar_grundram. Unlike the
    ''' descending groups, it maps upward: flag i goes to Button(70 + i), so index 0 is Button70 and
    ''' index 14 is Button84. The array must have at least fifteen elements, since index 14 is read
    ''' on every call.
    ''' </summary>
    Sub Ladda_antal_1x2_singlar_grundram()
        ' All fifteen buttons are whitened first, so a count that was chosen on an earlier load
        ' and is now False ends up cleared.
        Form11.Button70.BackColor = Color.White
        Form11.Button71.BackColor = Color.White
        Form11.Button72.BackColor = Color.White
        Form11.Button73.BackColor = Color.White
        Form11.Button74.BackColor = Color.White
        Form11.Button75.BackColor = Color.White
        Form11.Button76.BackColor = Color.White
        Form11.Button77.BackColor = Color.White
        Form11.Button78.BackColor = Color.White
        Form11.Button79.BackColor = Color.White
        Form11.Button80.BackColor = Color.White
        Form11.Button81.BackColor = Color.White
        Form11.Button82.BackColor = Color.White
        Form11.Button83.BackColor = Color.White
        Form11.Button84.BackColor = Color.White
        ' Example: flags True at 0, 9 and 14 give gold on Button70, Button79 and Button84. Any
        ' element past index 14 is never read and has no effect on the screen.
        If antal_1x2_singlar_grundram(0) = True Then
            Form11.Button70.BackColor = Color.Gold
        End If

        If antal_1x2_singlar_grundram(1) = True Then
            Form11.Button71.BackColor = Color.Gold
        End If

        If antal_1x2_singlar_grundram(2) = True Then
            Form11.Button72.BackColor = Color.Gold
        End If

        If antal_1x2_singlar_grundram(3) = True Then
            Form11.Button73.BackColor = Color.Gold
        End If

        If antal_1x2_singlar_grundram(4) = True Then
            Form11.Button74.BackColor = Color.Gold
        End If

        If antal_1x2_singlar_grundram(5) = True Then
            Form11.Button75.BackColor = Color.Gold
        End If

        If antal_1x2_singlar_grundram(6) = True Then
            Form11.Button76.BackColor = Color.Gold
        End If

        If antal_1x2_singlar_grundram(7) = True Then
            Form11.Button77.BackColor = Color.Gold
        End If

        If antal_1x2_singlar_grundram(8) = True Then
            Form11.Button78.BackColor = Color.Gold
        End If

        If antal_1x2_singlar_grundram(9) = True Then
            Form11.Button79.BackColor = Color.Gold
        End If

        If antal_1x2_singlar_grundram(10) = True Then
            Form11.Button80.BackColor = Color.Gold
        End If

        If antal_1x2_singlar_grundram(11) = True Then
            Form11.Button81.BackColor = Color.Gold
        End If

        If antal_1x2_singlar_grundram(12) = True Then
            Form11.Button82.BackColor = Color.Gold
        End If

        If antal_1x2_singlar_grundram(13) = True Then
            Form11.Button83.BackColor = Color.Gold
        End If

        If antal_1x2_singlar_grundram(14) = True Then
            Form11.Button84.BackColor = Color.Gold
        End If

        Form3.Laddaform11()
        Form11.check_antal_1x2_singlar_grundram()
    End Sub

    ''' <summary>
    ''' Loads antaltvaor_singlar_grundram into Form11's descending block: flag i lights Button(45 −
    ''' i), covering Button45 down to Button38 for indices 0 to 7.
    ''' </summary>
    Sub Ladda_antal_tvaor_sinlar_grundram()
        ' The white pass covers exactly the eight buttons the flags can paint, so buttons outside
        ' 38 to 45 keep whatever colour another loader gave them.
        Form11.Button45.BackColor = Color.White
        Form11.Button44.BackColor = Color.White
        Form11.Button43.BackColor = Color.White
        Form11.Button42.BackColor = Color.White
        Form11.Button41.BackColor = Color.White
        Form11.Button40.BackColor = Color.White
        Form11.Button39.BackColor = Color.White
        Form11.Button38.BackColor = Color.White
        ' Example: a single True at index 3 paints Button42 gold; with all eight flags False, the
        ' whole block ends white.
        If antaltvaor_singlar_grundram(0) = True Then
            Form11.Button45.BackColor = Color.Gold
        End If

        If antaltvaor_singlar_grundram(1) = True Then
            Form11.Button44.BackColor = Color.Gold
        End If

        If antaltvaor_singlar_grundram(2) = True Then
            Form11.Button43.BackColor = Color.Gold
        End If

        If antaltvaor_singlar_grundram(3) = True Then
            Form11.Button42.BackColor = Color.Gold
        End If

        If antaltvaor_singlar_grundram(4) = True Then
            Form11.Button41.BackColor = Color.Gold
        End If

        If antaltvaor_singlar_grundram(5) = True Then
            Form11.Button40.BackColor = Color.Gold
        End If

        If antaltvaor_singlar_grundram(6) = True Then
            Form11.Button39.BackColor = Color.Gold
        End If

        If antaltvaor_singlar_grundram(7) = True Then
            Form11.Button38.BackColor = Color.Gold
        End If

        ' As in the other loaders, the reload comes first and the group-specific check second.
        Form3.Laddaform11()
        Form11.check_antal_tvaor_singlar_grundram()
    End Sub

    ''' <summary>
    ''' Loads antalkryss_singlar_grundram into Form11 the same way, with flag i lighting Button(30 −
    ''' i): index 0 is Button30 and index 7 is Button23, so the array needs at least eight elements.
    ''' </summary>
    Sub Ladda_antal_kryss_singlar_grundram()
        Form11.Button30.BackColor = Color.White
        Form11.Button29.BackColor = Color.White
        Form11.Button28.BackColor = Color.White
        Form11.Button27.BackColor = Color.White
        Form11.Button26.BackColor = Color.White
        Form11.Button25.BackColor = Color.White
        Form11.Button24.BackColor = Color.White
        Form11.Button23.BackColor = Color.White
        ' Example: True at indices 0 and 1 turns Button30 and Button29 gold, and Button28 down to
        ' Button23 stay white.
        If antalkryss_singlar_grundram(0) = True Then
            Form11.Button30.BackColor = Color.Gold
        End If

        If antalkryss_singlar_grundram(1) = True Then
            Form11.Button29.BackColor = Color.Gold
        End If

        If antalkryss_singlar_grundram(2) = True Then
            Form11.Button28.BackColor = Color.Gold
        End If

        If antalkryss_singlar_grundram(3) = True Then
            Form11.Button27.BackColor = Color.Gold
        End If

        If antalkryss_singlar_grundram(4) = True Then
            Form11.Button26.BackColor = Color.Gold
        End If

        If antalkryss_singlar_grundram(5) = True Then
            Form11.Button25.BackColor = Color.Gold
        End If

        If antalkryss_singlar_grundram(6) = True Then
            Form11.Button24.BackColor = Color.Gold
        End If

        If antalkryss_singlar_grundram(7) = True Then
            Form11.Button23.BackColor = Color.Gold
        End If

        Form3.Laddaform11()
        Form11.check_antal_kryss_singlar_grundram()
    End Sub

    ''' <summary>
    ''' The one ascending eight-option group on Form11: flag i of antalettor_singlar_grundram lights
    ''' Button(i + 1), so indices 0 to 7 map to Button1 through Button8. This mirrors the mapping
    ''' that Form14 uses for its six options.
    ''' </summary>
    Sub Ladda_antal_ettor_singlar_grundram()
        Form11.Button1.BackColor = Color.White
        Form11.Button2.BackColor = Color.White
        Form11.Button3.BackColor = Color.White
        Form11.Button4.BackColor = Color.White
        Form11.Button5.BackColor = Color.White
        Form11.Button6.BackColor = Color.White
        Form11.Button7.BackColor = Color.White
        Form11.Button8.BackColor = Color.White
        ' Example: True at index 7 alone leaves Button1 to Button7 white and Button8 gold.
        If antalettor_singlar_grundram(0) = True Then
            Form11.Button1.BackColor = Color.Gold
        End If

        If antalettor_singlar_grundram(1) = True Then
            Form11.Button2.BackColor = Color.Gold
        End If

        If antalettor_singlar_grundram(2) = True Then
            Form11.Button3.BackColor = Color.Gold
        End If

        If antalettor_singlar_grundram(3) = True Then
            Form11.Button4.BackColor = Color.Gold
        End If

        If antalettor_singlar_grundram(4) = True Then
            Form11.Button5.BackColor = Color.Gold
        End If

        If antalettor_singlar_grundram(5) = True Then
            Form11.Button6.BackColor = Color.Gold
        End If

        If antalettor_singlar_grundram(6) = True Then
            Form11.Button7.BackColor = Color.Gold
        End If

        If antalettor_singlar_grundram(7) = True Then
            Form11.Button8.BackColor = Color.Gold
        End If

        Form3.Laddaform11()
        Form11.check_antal_ettor_singlar_grundram()
    End Sub

    ''' <summary>
    ''' Moves to Form10, whose three fifteen-option groups sit in adjacent descending blocks. This
    ''' one, from antal_ekt_lucka_grundram, maps flag i to Button(60 − i), covering Button60 down to
    ''' Button46. The tvaor and kryss loaders below take 45 down to 31 and 30 down to 16, so the
    ''' three blocks tile Button16 to Button60 without overlap and each loader resets only its own
    ''' block.
    ''' </summary>
    Sub Ladda_antal_ekt_lucka_grundram()
        Form10.Button60.BackColor = Color.White
        Form10.Button59.BackColor = Color.White
        Form10.Button58.BackColor = Color.White
        Form10.Button57.BackColor = Color.White
        Form10.Button56.BackColor = Color.White
        Form10.Button55.BackColor = Color.White
        Form10.Button54.BackColor = Color.White
        Form10.Button53.BackColor = Color.White
        Form10.Button52.BackColor = Color.White
        Form10.Button51.BackColor = Color.White
        Form10.Button50.BackColor = Color.White
        Form10.Button49.BackColor = Color.White
        Form10.Button48.BackColor = Color.White
        Form10.Button47.BackColor = Color.White
        Form10.Button46.BackColor = Color.White
        ' Example: True at indices 0 and 14 lights the two ends of the block, Button60 and
        ' Button46. Index 14 must exist, or the call throws before the reload.
        If antal_ekt_lucka_grundram(0) = True Then
            Form10.Button60.BackColor = Color.Gold
        End If

        If antal_ekt_lucka_grundram(1) = True Then
            Form10.Button59.BackColor = Color.Gold
        End If

        If antal_ekt_lucka_grundram(2) = True Then
            Form10.Button58.BackColor = Color.Gold
        End If

        If antal_ekt_lucka_grundram(3) = True Then
            Form10.Button57.BackColor = Color.Gold
        End If

        If antal_ekt_lucka_grundram(4) = True Then
            Form10.Button56.BackColor = Color.Gold
        End If

        If antal_ekt_lucka_grundram(5) = True Then
            Form10.Button55.BackColor = Color.Gold
        End If

        If antal_ekt_lucka_grundram(6) = True Then
            Form10.Button54.BackColor = Color.Gold
        End If

        If antal_ekt_lucka_grundram(7) = True Then
            Form10.Button53.BackColor = Color.Gold
        End If

        If antal_ekt_lucka_grundram(8) = True Then
            Form10.Button52.BackColor = Color.Gold
        End If

        If antal_ekt_lucka_grundram(9) = True Then
            Form10.Button51.BackColor = Color.Gold
        End If

        If antal_ekt_lucka_grundram(10) = True Then
            Form10.Button50.BackColor = Color.Gold
        End If

        If antal_ekt_lucka_grundram(11) = True Then
            Form10.Button49.BackColor = Color.Gold
        End If

        If antal_ekt_lucka_grundram(12) = True Then
            Form10.Button48.BackColor = Color.Gold
        End If

        If antal_ekt_lucka_grundram(13) = True Then
            Form10.Button47.BackColor = Color.Gold
        End If

        If antal_ekt_lucka_grundram(14) = True Then
            Form10.Button46.BackColor = Color.Gold
        End If

        ' Form10 is reloaded through Form3 only after painting and before its check for this
        ' group, in the same order as the Form14 and Form11 loaders.
        Form3.Laddaform10()
        Form10.check_antal_ekt_lucka_grundram()
    End Sub

    ''' <summary>
    ''' Loads antaltvaor_lucka_grundram onto Form10, with flag i lighting Button(45 − i): index 0 is
    ''' Button45 and index 14 is Button31, so fifteen elements are required.
    ''' </summary>
    Sub Ladda_antal_tvaor_lucka_grundram()
        Form10.Button45.BackColor = Color.White
        Form10.Button44.BackColor = Color.White
        Form10.Button43.BackColor = Color.White
        Form10.Button42.BackColor = Color.White
        Form10.Button41.BackColor = Color.White
        Form10.Button40.BackColor = Color.White
        Form10.Button39.BackColor = Color.White
        Form10.Button38.BackColor = Color.White
        Form10.Button37.BackColor = Color.White
        Form10.Button36.BackColor = Color.White
        Form10.Button35.BackColor = Color.White
        Form10.Button34.BackColor = Color.White
        Form10.Button33.BackColor = Color.White
        Form10.Button32.BackColor = Color.White
        Form10.Button31.BackColor = Color.White
        ' Example: True at index 5 only gives gold on Button40, with Button45 to 41 and Button39
        ' to 31 white.
        If antaltvaor_lucka_grundram(0) = True Then
            Form10.Button45.BackColor = Color.Gold
        End If

        If antaltvaor_lucka_grundram(1) = True Then
            Form10.Button44.BackColor = Color.Gold
        End If

        If antaltvaor_lucka_grundram(2) = True Then
            Form10.Button43.BackColor = Color.Gold
        End If

        If antaltvaor_lucka_grundram(3) = True Then
            Form10.Button42.BackColor = Color.Gold
        End If

        If antaltvaor_lucka_grundram(4) = True Then
            Form10.Button41.BackColor = Color.Gold
        End If

        If antaltvaor_lucka_grundram(5) = True Then
            Form10.Button40.BackColor = Color.Gold
        End If

        If antaltvaor_lucka_grundram(6) = True Then
            Form10.Button39.BackColor = Color.Gold
        End If

        If antaltvaor_lucka_grundram(7) = True Then
            Form10.Button38.BackColor = Color.Gold
        End If

        If antaltvaor_lucka_grundram(8) = True Then
            Form10.Button37.BackColor = Color.Gold
        End If

        If antaltvaor_lucka_grundram(9) = True Then
            Form10.Button36.BackColor = Color.Gold
        End If

        If antaltvaor_lucka_grundram(10) = True Then
            Form10.Button35.BackColor = Color.Gold
        End If

        If antaltvaor_lucka_grundram(11) = True Then
            Form10.Button34.BackColor = Color.Gold
        End If

        If antaltvaor_lucka_grundram(12) = True Then
            Form10.Button33.BackColor = Color.Gold
        End If

        If antaltvaor_lucka_grundram(13) = True Then
            Form10.Button32.BackColor = Color.Gold
        End If

        If antaltvaor_lucka_grundram(14) = True Then
            Form10.Button31.BackColor = Color.Gold
        End If

        Form3.Laddaform10()
        Form10.check_antal_tvaor_lucka_grundram()
    End Sub

    ''' <summary>
    ''' The last of the Form10 loaders: flag i of antalkryss_lucka_grundram lights Button(30 − i),
    ''' so indices 0 to 14 cover Button30 down to Button16, the lowest block on that screen.
    ''' </summary>
    Sub Ladda_antal_kryss_lucka_grundram()
        Form10.Button30.BackColor = Color.White
        Form10.Button29.BackColor = Color.White
        Form10.Button28.BackColor = Color.White
        Form10.Button27.BackColor = Color.White
        Form10.Button26.BackColor = Color.White
        Form10.Button25.BackColor = Color.White
        Form10.Button24.BackColor = Color.White
        Form10.Button23.BackColor = Color.White
        Form10.Button22.BackColor = Color.White
        Form10.Button21.BackColor = Color.White
        Form10.Button20.BackColor = Color.White
        Form10.Button19.BackColor = Color.White
        Form10.Button18.BackColor = Color.White
        Form10.Button17.BackColor = Color.White
        Form10.Button16.BackColor = Color.White
        ' Example: True at indices 4 and 10 turns Button26 and Button20 gold. The resets above
        ' ensure that no other button in 16 to 30 stays gold from an earlier load.
        If antalkryss_lucka_grundram(0) = True Then
            Form10.Button30.BackColor = Color.Gold
        End If

        If antalkryss_lucka_grundram(1) = True Then
            Form10.Button29.BackColor = Color.Gold
        End If

        If antalkryss_lucka_grundram(2) = True Then
            Form10.Button28.BackColor = Color.Gold
        End If

        If antalkryss_lucka_grundram(3) = True Then
            Form10.Button27.BackColor = Color.Gold
        End If

        If antalkryss_lucka_grundram(4) = True Then
            Form10.Button26.BackColor = Color.Gold
        End If

        If antalkryss_lucka_grundram(5) = True Then
            Form10.Button25.BackColor = Color.Gold
        End If

        If antalkryss_lucka_grundram(6) = True Then
            Form10.Button24.BackColor = Color.Gold
        End If

        If antalkryss_lucka_grundram(7) = True Then
            Form10.Button23.BackColor = Color.Gold
        End If

        If antalkryss_lucka_grundram(8) = True Then
            Form10.Button22.BackColor = Color.Gold
        End If

        If antalkryss_lucka_grundram(9) = True Then
            Form10.Button21.BackColor = Color.Gold
        End If

        If antalkryss_lucka_grundram(10) = True Then
            Form10.Button20.BackColor = Color.Gold
        End If

        If antalkryss_lucka_grundram(11) = True Then
            Form10.Button19.BackColor = Color.Gold
        End If

        If antalkryss_lucka_grundram(12) = True Then
            Form10.Button18.BackColor = Color.Gold
        End If

        If antalkryss_lucka_grundram(13) = True Then
            Form10.Button17.BackColor = Color.Gold
        End If

        If antalkryss_lucka_grundram(14) = True Then
            Form10.Button16.BackColor = Color.Gold
        End If

        ' As in every loader, the reload and check come only after all fifteen buttons hold their
        ' final colour.
        Form3.Laddaform10()
        Form10.check_antal_kryss_lucka_grundram()
    End Sub

End Class
