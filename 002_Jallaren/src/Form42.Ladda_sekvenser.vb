Partial Class Form42
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Repaints Form13's sequence-selection grid from the shared flag array
    ''' antal_sekvenser_grundram, rebuilds Form13's sequence list from sekvens_grundram, and then
    ''' calls Form3.Laddaform13. Form13 is reached through its Visual Basic default instance, so
    ''' every change lands on that one shared form. The steps run in a fixed order: reset every
    ''' button to white, paint the flagged ones gold, refill the list, run check_sekvens, and only
    ''' then reload. Calling it again with unchanged data gives the same buttons, list and text box,
    ''' because each control it writes is first reset.
    ''' </summary>
    Public Sub Ladda_antal_sekvenser_grundram()
        ' Every button from Button4 to Button104 is first set back to white. Without this pass, a
        ' button that was flagged on an earlier call and is unflagged now would stay gold, because
        ' the painting step below only ever sets gold and never clears it. Doing every reset
        ' before any painting means each button's final color depends only on the current flags.
        Form13.Button4.BackColor = Color.White
        Form13.Button5.BackColor = Color.White
        Form13.Button6.BackColor = Color.White
        Form13.Button7.BackColor = Color.White
        Form13.Button8.BackColor = Color.White
        Form13.Button9.BackColor = Color.White
        Form13.Button10.BackColor = Color.White
        Form13.Button11.BackColor = Color.White
        Form13.Button12.BackColor = Color.White
        Form13.Button13.BackColor = Color.White
        Form13.Button14.BackColor = Color.White
        Form13.Button15.BackColor = Color.White
        Form13.Button16.BackColor = Color.White
        Form13.Button17.BackColor = Color.White
        Form13.Button18.BackColor = Color.White
        Form13.Button19.BackColor = Color.White
        Form13.Button20.BackColor = Color.White
        Form13.Button21.BackColor = Color.White
        Form13.Button22.BackColor = Color.White
        Form13.Button23.BackColor = Color.White
        Form13.Button24.BackColor = Color.White
        Form13.Button25.BackColor = Color.White
        Form13.Button26.BackColor = Color.White
        Form13.Button27.BackColor = Color.White
        Form13.Button28.BackColor = Color.White
        Form13.Button29.BackColor = Color.White
        Form13.Button30.BackColor = Color.White
        Form13.Button31.BackColor = Color.White
        Form13.Button32.BackColor = Color.White
        Form13.Button33.BackColor = Color.White
        Form13.Button34.BackColor = Color.White
        Form13.Button35.BackColor = Color.White
        Form13.Button36.BackColor = Color.White
        Form13.Button37.BackColor = Color.White
        Form13.Button38.BackColor = Color.White
        Form13.Button39.BackColor = Color.White
        Form13.Button40.BackColor = Color.White
        Form13.Button41.BackColor = Color.White
        Form13.Button42.BackColor = Color.White
        Form13.Button43.BackColor = Color.White
        Form13.Button44.BackColor = Color.White
        Form13.Button45.BackColor = Color.White
        Form13.Button46.BackColor = Color.White
        Form13.Button47.BackColor = Color.White
        Form13.Button48.BackColor = Color.White
        Form13.Button49.BackColor = Color.White
        Form13.Button50.BackColor = Color.White
        Form13.Button51.BackColor = Color.White
        Form13.Button52.BackColor = Color.White
        Form13.Button53.BackColor = Color.White
        Form13.Button54.BackColor = Color.White
        Form13.Button54.BackColor = Color.White
        Form13.Button55.BackColor = Color.White
        Form13.Button56.BackColor = Color.White
        Form13.Button57.BackColor = Color.White
        Form13.Button58.BackColor = Color.White
        Form13.Button59.BackColor = Color.White
        Form13.Button60.BackColor = Color.White
        Form13.Button61.BackColor = Color.White
        Form13.Button62.BackColor = Color.White
        Form13.Button63.BackColor = Color.White
        Form13.Button64.BackColor = Color.White
        Form13.Button65.BackColor = Color.White
        Form13.Button66.BackColor = Color.White
        Form13.Button67.BackColor = Color.White
        Form13.Button68.BackColor = Color.White
        Form13.Button69.BackColor = Color.White
        Form13.Button70.BackColor = Color.White
        Form13.Button71.BackColor = Color.White
        Form13.Button72.BackColor = Color.White
        Form13.Button73.BackColor = Color.White
        Form13.Button74.BackColor = Color.White
        Form13.Button75.BackColor = Color.White
        Form13.Button76.BackColor = Color.White
        Form13.Button77.BackColor = Color.White
        Form13.Button78.BackColor = Color.White
        Form13.Button79.BackColor = Color.White
        Form13.Button80.BackColor = Color.White
        Form13.Button81.BackColor = Color.White
        Form13.Button82.BackColor = Color.White
        Form13.Button83.BackColor = Color.White
        Form13.Button84.BackColor = Color.White
        Form13.Button85.BackColor = Color.White
        Form13.Button86.BackColor = Color.White
        Form13.Button87.BackColor = Color.White
        Form13.Button88.BackColor = Color.White
        Form13.Button89.BackColor = Color.White
        Form13.Button90.BackColor = Color.White
        Form13.Button91.BackColor = Color.White
        Form13.Button92.BackColor = Color.White
        Form13.Button93.BackColor = Color.White
        Form13.Button94.BackColor = Color.White
        Form13.Button95.BackColor = Color.White
        Form13.Button96.BackColor = Color.White
        Form13.Button97.BackColor = Color.White
        Form13.Button98.BackColor = Color.White
        Form13.Button99.BackColor = Color.White
        Form13.Button100.BackColor = Color.White
        Form13.Button101.BackColor = Color.White
        Form13.Button102.BackColor = Color.White
        Form13.Button103.BackColor = Color.White
        Form13.Button104.BackColor = Color.White

        ' Flag index n colors Button(n + 4), because the grid starts at Button4. Index 0 maps to
        ' Button4, index 1 to Button5, and so on. A false flag leaves the white set above. The
        ' array must hold at least 101 elements (indexes 0 to 100). A shorter array throws
        ' IndexOutOfRangeException at the first missing index, after every button is already white
        ' and the earlier ones are already gold.
        If antal_sekvenser_grundram(0) = True Then
            Form13.Button4.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(1) = True Then
            Form13.Button5.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(2) = True Then
            Form13.Button6.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(3) = True Then
            Form13.Button7.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(4) = True Then
            Form13.Button8.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(5) = True Then
            Form13.Button9.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(6) = True Then
            Form13.Button10.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(7) = True Then
            Form13.Button11.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(8) = True Then
            Form13.Button12.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(9) = True Then
            Form13.Button13.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(10) = True Then
            Form13.Button14.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(11) = True Then
            Form13.Button15.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(12) = True Then
            Form13.Button16.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(13) = True Then
            Form13.Button17.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(14) = True Then
            Form13.Button18.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(15) = True Then
            Form13.Button19.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(16) = True Then
            Form13.Button20.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(17) = True Then
            Form13.Button21.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(18) = True Then
            Form13.Button22.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(19) = True Then
            Form13.Button23.BackColor = Color.Gold
        End If
        ' The offset of four holds throughout: index 20 colors Button24. So the gold button's
        ' number is always the flag index plus four.
        If antal_sekvenser_grundram(20) = True Then
            Form13.Button24.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(21) = True Then
            Form13.Button25.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(22) = True Then
            Form13.Button26.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(23) = True Then
            Form13.Button27.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(24) = True Then
            Form13.Button28.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(25) = True Then
            Form13.Button29.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(26) = True Then
            Form13.Button30.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(27) = True Then
            Form13.Button31.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(28) = True Then
            Form13.Button32.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(29) = True Then
            Form13.Button33.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(30) = True Then
            Form13.Button34.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(31) = True Then
            Form13.Button35.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(32) = True Then
            Form13.Button36.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(33) = True Then
            Form13.Button37.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(34) = True Then
            Form13.Button38.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(35) = True Then
            Form13.Button39.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(36) = True Then
            Form13.Button40.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(37) = True Then
            Form13.Button41.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(38) = True Then
            Form13.Button42.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(39) = True Then
            Form13.Button43.BackColor = Color.Gold
        End If

        ' Past the first forty flags the same mapping continues unchanged. Index 40 colors
        ' Button44, and index 41 colors Button45.
        If antal_sekvenser_grundram(40) = True Then
            Form13.Button44.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(41) = True Then
            Form13.Button45.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(42) = True Then
            Form13.Button46.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(43) = True Then
            Form13.Button47.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(44) = True Then
            Form13.Button48.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(45) = True Then
            Form13.Button49.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(46) = True Then
            Form13.Button50.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(47) = True Then
            Form13.Button51.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(48) = True Then
            Form13.Button52.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(49) = True Then
            Form13.Button53.BackColor = Color.Gold
        End If
        ' Index 50 colors Button54. Button54 was set white above like every other button, so it
        ' turns gold only when this flag is true.
        If antal_sekvenser_grundram(50) = True Then
            Form13.Button54.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(51) = True Then
            Form13.Button55.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(52) = True Then
            Form13.Button56.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(53) = True Then
            Form13.Button57.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(54) = True Then
            Form13.Button58.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(55) = True Then
            Form13.Button59.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(56) = True Then
            Form13.Button60.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(57) = True Then
            Form13.Button61.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(58) = True Then
            Form13.Button62.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(59) = True Then
            Form13.Button63.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(60) = True Then
            Form13.Button64.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(61) = True Then
            Form13.Button65.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(62) = True Then
            Form13.Button66.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(63) = True Then
            Form13.Button67.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(64) = True Then
            Form13.Button68.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(65) = True Then
            Form13.Button69.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(66) = True Then
            Form13.Button70.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(67) = True Then
            Form13.Button71.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(68) = True Then
            Form13.Button72.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(69) = True Then
            Form13.Button73.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(70) = True Then
            Form13.Button74.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(71) = True Then
            Form13.Button75.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(72) = True Then
            Form13.Button76.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(73) = True Then
            Form13.Button77.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(74) = True Then
            Form13.Button78.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(75) = True Then
            Form13.Button79.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(76) = True Then
            Form13.Button80.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(77) = True Then
            Form13.Button81.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(78) = True Then
            Form13.Button82.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(79) = True Then
            Form13.Button83.BackColor = Color.Gold
        End If
        ' Index 80 colors Button84. Each test here is independent of the others, so any number of
        ' buttons can be gold at once, from none to all 101.
        If antal_sekvenser_grundram(80) = True Then
            Form13.Button84.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(81) = True Then
            Form13.Button85.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(82) = True Then
            Form13.Button86.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(83) = True Then
            Form13.Button87.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(84) = True Then
            Form13.Button88.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(85) = True Then
            Form13.Button89.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(86) = True Then
            Form13.Button90.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(87) = True Then
            Form13.Button91.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(88) = True Then
            Form13.Button92.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(89) = True Then
            Form13.Button93.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(90) = True Then
            Form13.Button94.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(91) = True Then
            Form13.Button95.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(92) = True Then
            Form13.Button96.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(93) = True Then
            Form13.Button97.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(94) = True Then
            Form13.Button98.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(95) = True Then
            Form13.Button99.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(96) = True Then
            Form13.Button100.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(97) = True Then
            Form13.Button101.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(98) = True Then
            Form13.Button102.BackColor = Color.Gold
        End If
        If antal_sekvenser_grundram(99) = True Then
            Form13.Button103.BackColor = Color.Gold
        End If
        ' Index 100 is the last flag read, and it colors Button104. Any array elements beyond
        ' index 100 are not read by this method and have no button.
        If antal_sekvenser_grundram(100) = True Then
            Form13.Button104.BackColor = Color.Gold
        End If

        ' The list and text box are emptied before refilling. Otherwise repeated calls would
        ' append the stored sequences again and would keep whatever text TextBox1 held before.
        Form13.ListBox1.Items.Clear()
        Form13.TextBox1.Text = ""
        ' antal_sekvens_grundram is used as the number of stored sequences. It is a separate
        ' variable from the flag array antal_sekvenser_grundram, and the names differ only by the
        ' r. With a count of zero or below, the loop and its check are skipped and the list stays
        ' empty.
        If antal_sekvens_grundram > 0 Then
            ' sekvens_grundram is read from index 1, not 0. With a count of 3, elements 1, 2 and 3
            ' are added in that order, and element 0 is never listed. The array must reach index
            ' antal_sekvens_grundram. If it does not, the loop throws partway through and leaves a
            ' partial list on Form13.
            For i = 1 To antal_sekvens_grundram
                ' Each element is added as an item, and the ListBox shows its text form.
                ' Duplicates are added as separate rows, because Items.Add does not look for
                ' existing entries.
                Form13.ListBox1.Items.Add(sekvens_grundram(i))
            Next
            ' When sequences are present, check_sekvens runs here on the filled list and then once
            ' more below, so it is called twice. When none are stored, only the call below runs.
            Form13.check_sekvens()
        End If
        ' This call runs whatever the count, so check_sekvens also sees the empty list and the
        ' cleared TextBox1 when no sequences are stored.
        Form13.check_sekvens()

        ' Form3.Laddaform13 is called last. By then Form13's buttons, list and text box already
        ' reflect the current flags and sequences, and check_sekvens has run at least once on
        ' them.
        Form3.Laddaform13()

    End Sub

End Class
