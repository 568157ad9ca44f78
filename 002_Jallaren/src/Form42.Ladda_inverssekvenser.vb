Partial Public Class Form42
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds Form27's selection display entirely from shared state declared elsewhere: the flag
    ''' array antal_inverssekvenser_grundram, the count antal_inverssekvens_grundram and the array
    ''' invers_sekvens_grundram. It takes no arguments and returns nothing. It must be called after
    ''' that state has been updated, and every run redraws everything from scratch. The fixed order
    ''' is: reset all buttons to white, turn the flagged ones gold, refill the list, run
    ''' Form27.Check_inverssekvens, then call Form3.Laddaform27.
    ''' </summary>
    Sub Ladda_antal_inverstyper_grundram()
        ' The reset pass covers every button from Button4 to Button104, which is 101 buttons. It
        ' has to come first because the highlight pass below only ever sets Gold and never sets
        ' White. Without it, a button made gold on an earlier call would stay gold after its flag
        ' turned False. For example, if flag 2 was True last time and is False now, Button6 would
        ' keep showing as selected.
        Form27.Button4.BackColor = Color.White
        Form27.Button5.BackColor = Color.White
        Form27.Button6.BackColor = Color.White
        Form27.Button7.BackColor = Color.White
        Form27.Button8.BackColor = Color.White
        Form27.Button9.BackColor = Color.White
        Form27.Button10.BackColor = Color.White
        Form27.Button11.BackColor = Color.White
        Form27.Button12.BackColor = Color.White
        Form27.Button13.BackColor = Color.White
        Form27.Button14.BackColor = Color.White
        Form27.Button15.BackColor = Color.White
        Form27.Button16.BackColor = Color.White
        Form27.Button17.BackColor = Color.White
        Form27.Button18.BackColor = Color.White
        Form27.Button19.BackColor = Color.White
        Form27.Button20.BackColor = Color.White
        Form27.Button21.BackColor = Color.White
        Form27.Button22.BackColor = Color.White
        Form27.Button23.BackColor = Color.White
        Form27.Button24.BackColor = Color.White
        Form27.Button25.BackColor = Color.White
        Form27.Button26.BackColor = Color.White
        Form27.Button27.BackColor = Color.White
        Form27.Button28.BackColor = Color.White
        Form27.Button29.BackColor = Color.White
        Form27.Button30.BackColor = Color.White
        Form27.Button31.BackColor = Color.White
        Form27.Button32.BackColor = Color.White
        Form27.Button33.BackColor = Color.White
        Form27.Button34.BackColor = Color.White
        Form27.Button35.BackColor = Color.White
        Form27.Button36.BackColor = Color.White
        Form27.Button37.BackColor = Color.White
        Form27.Button38.BackColor = Color.White
        Form27.Button39.BackColor = Color.White
        Form27.Button40.BackColor = Color.White
        Form27.Button41.BackColor = Color.White
        Form27.Button42.BackColor = Color.White
        Form27.Button43.BackColor = Color.White
        Form27.Button44.BackColor = Color.White
        Form27.Button45.BackColor = Color.White
        Form27.Button46.BackColor = Color.White
        Form27.Button47.BackColor = Color.White
        Form27.Button48.BackColor = Color.White
        Form27.Button49.BackColor = Color.White
        Form27.Button50.BackColor = Color.White
        Form27.Button51.BackColor = Color.White
        Form27.Button52.BackColor = Color.White
        Form27.Button53.BackColor = Color.White
        Form27.Button54.BackColor = Color.White
        Form27.Button54.BackColor = Color.White
        Form27.Button55.BackColor = Color.White
        Form27.Button56.BackColor = Color.White
        Form27.Button57.BackColor = Color.White
        Form27.Button58.BackColor = Color.White
        Form27.Button59.BackColor = Color.White
        Form27.Button60.BackColor = Color.White
        Form27.Button61.BackColor = Color.White
        Form27.Button62.BackColor = Color.White
        Form27.Button63.BackColor = Color.White
        Form27.Button64.BackColor = Color.White
        Form27.Button65.BackColor = Color.White
        Form27.Button66.BackColor = Color.White
        Form27.Button67.BackColor = Color.White
        Form27.Button68.BackColor = Color.White
        Form27.Button69.BackColor = Color.White
        Form27.Button70.BackColor = Color.White
        Form27.Button71.BackColor = Color.White
        Form27.Button72.BackColor = Color.White
        Form27.Button73.BackColor = Color.White
        Form27.Button74.BackColor = Color.White
        Form27.Button75.BackColor = Color.White
        Form27.Button76.BackColor = Color.White
        Form27.Button77.BackColor = Color.White
        Form27.Button78.BackColor = Color.White
        Form27.Button79.BackColor = Color.White
        Form27.Button80.BackColor = Color.White
        Form27.Button81.BackColor = Color.White
        Form27.Button82.BackColor = Color.White
        Form27.Button83.BackColor = Color.White
        Form27.Button84.BackColor = Color.White
        Form27.Button85.BackColor = Color.White
        Form27.Button86.BackColor = Color.White
        Form27.Button87.BackColor = Color.White
        Form27.Button88.BackColor = Color.White
        Form27.Button89.BackColor = Color.White
        Form27.Button90.BackColor = Color.White
        Form27.Button91.BackColor = Color.White
        Form27.Button92.BackColor = Color.White
        Form27.Button93.BackColor = Color.White
        Form27.Button94.BackColor = Color.White
        Form27.Button95.BackColor = Color.White
        Form27.Button96.BackColor = Color.White
        Form27.Button97.BackColor = Color.White
        Form27.Button98.BackColor = Color.White
        Form27.Button99.BackColor = Color.White
        Form27.Button100.BackColor = Color.White
        Form27.Button101.BackColor = Color.White
        Form27.Button102.BackColor = Color.White
        Form27.Button103.BackColor = Color.White
        ' Button104 closes the reset pass. The highlight pass below reads exactly flag indices 0
        ' through 100, one per button here. Adding or removing a button means changing both the
        ' reset line and its matching If block, or the colours will no longer match the flags.
        Form27.Button104.BackColor = Color.White

        ' Each flag index i colours Button(i + 4). Index 0 gives Button4 and index 9 gives
        ' Button13. A False flag leaves its button at the white set above. The flag array needs at
        ' least 101 elements, indices 0 to 100. If it is shorter, an IndexOutOfRangeException is
        ' raised at the first missing index. By then the buttons before that point have already
        ' been recoloured, and the list and the later calls never run.
        If antal_inverssekvenser_grundram(0) = True Then
            Form27.Button4.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(1) = True Then
            Form27.Button5.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(2) = True Then
            Form27.Button6.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(3) = True Then
            Form27.Button7.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(4) = True Then
            Form27.Button8.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(5) = True Then
            Form27.Button9.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(6) = True Then
            Form27.Button10.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(7) = True Then
            Form27.Button11.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(8) = True Then
            Form27.Button12.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(9) = True Then
            Form27.Button13.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(10) = True Then
            Form27.Button14.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(11) = True Then
            Form27.Button15.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(12) = True Then
            Form27.Button16.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(13) = True Then
            Form27.Button17.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(14) = True Then
            Form27.Button18.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(15) = True Then
            Form27.Button19.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(16) = True Then
            Form27.Button20.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(17) = True Then
            Form27.Button21.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(18) = True Then
            Form27.Button22.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(19) = True Then
            Form27.Button23.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(20) = True Then
            Form27.Button24.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(21) = True Then
            Form27.Button25.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(22) = True Then
            Form27.Button26.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(23) = True Then
            Form27.Button27.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(24) = True Then
            Form27.Button28.BackColor = Color.Gold
        End If

        ' The offset of four still holds here: index 25 lights Button29. Each block is
        ' independent, so any number of buttons can be gold at once, including none or all 101.
        If antal_inverssekvenser_grundram(25) = True Then
            Form27.Button29.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(26) = True Then
            Form27.Button30.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(27) = True Then
            Form27.Button31.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(28) = True Then
            Form27.Button32.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(29) = True Then
            Form27.Button33.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(30) = True Then
            Form27.Button34.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(31) = True Then
            Form27.Button35.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(32) = True Then
            Form27.Button36.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(33) = True Then
            Form27.Button37.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(34) = True Then
            Form27.Button38.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(35) = True Then
            Form27.Button39.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(36) = True Then
            Form27.Button40.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(37) = True Then
            Form27.Button41.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(38) = True Then
            Form27.Button42.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(39) = True Then
            Form27.Button43.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(40) = True Then
            Form27.Button44.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(41) = True Then
            Form27.Button45.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(42) = True Then
            Form27.Button46.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(43) = True Then
            Form27.Button47.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(44) = True Then
            Form27.Button48.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(45) = True Then
            Form27.Button49.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(46) = True Then
            Form27.Button50.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(47) = True Then
            Form27.Button51.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(48) = True Then
            Form27.Button52.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(49) = True Then
            Form27.Button53.BackColor = Color.Gold
        End If

        ' Index 50 maps to Button54, following the same i + 4 rule as every other block.
        If antal_inverssekvenser_grundram(50) = True Then
            Form27.Button54.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(51) = True Then
            Form27.Button55.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(52) = True Then
            Form27.Button56.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(53) = True Then
            Form27.Button57.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(54) = True Then
            Form27.Button58.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(55) = True Then
            Form27.Button59.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(56) = True Then
            Form27.Button60.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(57) = True Then
            Form27.Button61.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(58) = True Then
            Form27.Button62.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(59) = True Then
            Form27.Button63.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(60) = True Then
            Form27.Button64.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(61) = True Then
            Form27.Button65.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(62) = True Then
            Form27.Button66.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(63) = True Then
            Form27.Button67.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(64) = True Then
            Form27.Button68.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(65) = True Then
            Form27.Button69.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(66) = True Then
            Form27.Button70.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(67) = True Then
            Form27.Button71.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(68) = True Then
            Form27.Button72.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(69) = True Then
            Form27.Button73.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(70) = True Then
            Form27.Button74.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(71) = True Then
            Form27.Button75.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(72) = True Then
            Form27.Button76.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(73) = True Then
            Form27.Button77.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(74) = True Then
            Form27.Button78.BackColor = Color.Gold
        End If

        ' Index 75 lights Button79. To find which flag drives a given button, subtract four from
        ' the number in its name. Button79 therefore reflects flag 75.
        If antal_inverssekvenser_grundram(75) = True Then
            Form27.Button79.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(76) = True Then
            Form27.Button80.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(77) = True Then
            Form27.Button81.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(78) = True Then
            Form27.Button82.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(79) = True Then
            Form27.Button83.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(80) = True Then
            Form27.Button84.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(81) = True Then
            Form27.Button85.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(82) = True Then
            Form27.Button86.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(83) = True Then
            Form27.Button87.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(84) = True Then
            Form27.Button88.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(85) = True Then
            Form27.Button89.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(86) = True Then
            Form27.Button90.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(87) = True Then
            Form27.Button91.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(88) = True Then
            Form27.Button92.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(89) = True Then
            Form27.Button93.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(90) = True Then
            Form27.Button94.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(91) = True Then
            Form27.Button95.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(92) = True Then
            Form27.Button96.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(93) = True Then
            Form27.Button97.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(94) = True Then
            Form27.Button98.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(95) = True Then
            Form27.Button99.BackColor = Color.Gold
        End If

        ' From here the button names reach three digits. Index 96 maps to Button100, and the rule
        ' is still index plus four.
        If antal_inverssekvenser_grundram(96) = True Then
            Form27.Button100.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(97) = True Then
            Form27.Button101.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(98) = True Then
            Form27.Button102.BackColor = Color.Gold
        End If

        If antal_inverssekvenser_grundram(99) = True Then
            Form27.Button103.BackColor = Color.Gold
        End If

        ' Index 100 is the last flag read and maps to Button104. If the flag array holds entries
        ' beyond 100, those entries are ignored here and have no button.
        If antal_inverssekvenser_grundram(100) = True Then
            Form27.Button104.BackColor = Color.Gold
        End If

        ' The list is emptied before refilling. Otherwise every call would append the stored
        ' sequences again, and after two calls with three sequences the list would show six items.
        Form27.ListBox1.Items.Clear()
        ' Form27's text box is emptied as part of the same reset. This happens before
        ' Check_inverssekvens runs, so that call starts with Form27.TextBox1 empty rather than
        ' holding text from an earlier run.
        Form27.TextBox1.Text = ""

        ' The list is filled only when the count is above zero. With a count of zero or less,
        ' Form27.ListBox1 stays empty after the Clear above. Check_inverssekvens and Laddaform27
        ' are still called either way.
        If antal_inverssekvens_grundram > 0 Then
            ' The loop is 1-based: it lists entries 1 through the count and never shows element 0
            ' of invers_sekvens_grundram. For example, a count of 3 adds elements 1, 2 and 3 in
            ' that order. The array therefore needs at least count + 1 elements, or the last
            ' iteration raises IndexOutOfRangeException. When that happens, the list is left
            ' partly filled and the two calls below are skipped.
            For i As Integer = 1 To antal_inverssekvens_grundram
                ' Items are added in array order, so list position k always holds array element k
                ' + 1. With a count of 3, list row 0 shows element 1 and row 2 shows element 3.
                ' Code that maps a selected list row back to the array must add one.
                Form27.ListBox1.Items.Add(invers_sekvens_grundram(i))
            Next
        End If

        ' This runs only after the button colours, the list and the text box have all been
        ' rebuilt. Moving it above those steps would run it while Form27 still shows the previous
        ' call's state.
        Form27.Check_inverssekvens()

        ' Form3.Laddaform27 is the final step. It runs after every Form27 control has been updated
        ' and the check has finished. Any exception raised earlier in this method means it is
        ' never reached.
        Form3.Laddaform27()

    End Sub

End Class
