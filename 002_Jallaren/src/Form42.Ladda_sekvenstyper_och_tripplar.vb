Partial Public Class Form42
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Marks on Form12 which of 51 options of the loaded base system are chosen. It resets Button4
    ''' to Button54 to white, then turns gold each button whose flag in antal_filtertyper_grundram
    ''' is True. It then rebuilds ListBox1 from filtertyp_grundram and calls Form3.Laddaform12 and
    ''' Form12.check_filtertyp. It reads only shared state, so those arrays and the count must be
    ''' filled before it is called.
    ''' </summary>
    Sub Ladda_antal_sekvenstyp_grundram()

        ' Every button is reset first so that a gold mark left by an earlier load does not survive
        ' when the new system has that flag False. Without this pass a reload could only add gold,
        ' never remove it.
        Form12.Button4.BackColor = Color.White
        Form12.Button5.BackColor = Color.White
        Form12.Button6.BackColor = Color.White
        Form12.Button7.BackColor = Color.White
        Form12.Button8.BackColor = Color.White
        Form12.Button9.BackColor = Color.White
        Form12.Button10.BackColor = Color.White
        Form12.Button11.BackColor = Color.White
        Form12.Button12.BackColor = Color.White
        Form12.Button13.BackColor = Color.White
        Form12.Button14.BackColor = Color.White
        Form12.Button15.BackColor = Color.White
        Form12.Button16.BackColor = Color.White
        Form12.Button17.BackColor = Color.White
        Form12.Button18.BackColor = Color.White
        Form12.Button19.BackColor = Color.White
        Form12.Button20.BackColor = Color.White
        Form12.Button21.BackColor = Color.White
        Form12.Button22.BackColor = Color.White
        Form12.Button23.BackColor = Color.White
        Form12.Button24.BackColor = Color.White
        Form12.Button25.BackColor = Color.White
        Form12.Button26.BackColor = Color.White
        Form12.Button27.BackColor = Color.White
        Form12.Button28.BackColor = Color.White
        Form12.Button29.BackColor = Color.White
        Form12.Button30.BackColor = Color.White
        Form12.Button31.BackColor = Color.White
        Form12.Button32.BackColor = Color.White
        Form12.Button33.BackColor = Color.White
        Form12.Button34.BackColor = Color.White
        Form12.Button35.BackColor = Color.White
        Form12.Button36.BackColor = Color.White
        Form12.Button37.BackColor = Color.White
        Form12.Button38.BackColor = Color.White
        Form12.Button39.BackColor = Color.White
        Form12.Button40.BackColor = Color.White
        Form12.Button41.BackColor = Color.White
        Form12.Button42.BackColor = Color.White
        Form12.Button43.BackColor = Color.White
        Form12.Button44.BackColor = Color.White
        Form12.Button45.BackColor = Color.White
        Form12.Button46.BackColor = Color.White
        Form12.Button47.BackColor = Color.White
        Form12.Button48.BackColor = Color.White
        Form12.Button49.BackColor = Color.White
        Form12.Button50.BackColor = Color.White
        Form12.Button51.BackColor = Color.White
        Form12.Button52.BackColor = Color.White
        Form12.Button53.BackColor = Color.White
        Form12.Button54.BackColor = Color.White

        ' Flag index i maps to Form12.Button(i+4): index 0 goes to Button4, index 27 to Button31
        ' and index 50 to Button54. Only indexes 0 to 50 are read, so the array needs at least 51
        ' elements or an IndexOutOfRangeException is thrown. Any later elements are ignored.
        If antal_filtertyper_grundram(0) = True Then Form12.Button4.BackColor = Color.Gold
        If antal_filtertyper_grundram(1) = True Then Form12.Button5.BackColor = Color.Gold
        If antal_filtertyper_grundram(2) = True Then Form12.Button6.BackColor = Color.Gold
        If antal_filtertyper_grundram(3) = True Then Form12.Button7.BackColor = Color.Gold
        If antal_filtertyper_grundram(4) = True Then Form12.Button8.BackColor = Color.Gold
        If antal_filtertyper_grundram(5) = True Then Form12.Button9.BackColor = Color.Gold
        If antal_filtertyper_grundram(6) = True Then Form12.Button10.BackColor = Color.Gold
        If antal_filtertyper_grundram(7) = True Then Form12.Button11.BackColor = Color.Gold
        If antal_filtertyper_grundram(8) = True Then Form12.Button12.BackColor = Color.Gold
        If antal_filtertyper_grundram(9) = True Then Form12.Button13.BackColor = Color.Gold
        If antal_filtertyper_grundram(10) = True Then Form12.Button14.BackColor = Color.Gold
        If antal_filtertyper_grundram(11) = True Then Form12.Button15.BackColor = Color.Gold
        If antal_filtertyper_grundram(12) = True Then Form12.Button16.BackColor = Color.Gold
        If antal_filtertyper_grundram(13) = True Then Form12.Button17.BackColor = Color.Gold
        If antal_filtertyper_grundram(14) = True Then Form12.Button18.BackColor = Color.Gold
        If antal_filtertyper_grundram(15) = True Then Form12.Button19.BackColor = Color.Gold
        If antal_filtertyper_grundram(16) = True Then Form12.Button20.BackColor = Color.Gold
        If antal_filtertyper_grundram(17) = True Then Form12.Button21.BackColor = Color.Gold
        If antal_filtertyper_grundram(18) = True Then Form12.Button22.BackColor = Color.Gold
        If antal_filtertyper_grundram(19) = True Then Form12.Button23.BackColor = Color.Gold
        If antal_filtertyper_grundram(20) = True Then Form12.Button24.BackColor = Color.Gold
        If antal_filtertyper_grundram(21) = True Then Form12.Button25.BackColor = Color.Gold
        If antal_filtertyper_grundram(22) = True Then Form12.Button26.BackColor = Color.Gold
        If antal_filtertyper_grundram(23) = True Then Form12.Button27.BackColor = Color.Gold
        If antal_filtertyper_grundram(24) = True Then Form12.Button28.BackColor = Color.Gold
        If antal_filtertyper_grundram(25) = True Then Form12.Button29.BackColor = Color.Gold
        If antal_filtertyper_grundram(26) = True Then Form12.Button30.BackColor = Color.Gold
        If antal_filtertyper_grundram(27) = True Then Form12.Button31.BackColor = Color.Gold
        If antal_filtertyper_grundram(28) = True Then Form12.Button32.BackColor = Color.Gold
        If antal_filtertyper_grundram(29) = True Then Form12.Button33.BackColor = Color.Gold
        If antal_filtertyper_grundram(30) = True Then Form12.Button34.BackColor = Color.Gold
        If antal_filtertyper_grundram(31) = True Then Form12.Button35.BackColor = Color.Gold
        If antal_filtertyper_grundram(32) = True Then Form12.Button36.BackColor = Color.Gold
        If antal_filtertyper_grundram(33) = True Then Form12.Button37.BackColor = Color.Gold
        If antal_filtertyper_grundram(34) = True Then Form12.Button38.BackColor = Color.Gold
        If antal_filtertyper_grundram(35) = True Then Form12.Button39.BackColor = Color.Gold
        If antal_filtertyper_grundram(36) = True Then Form12.Button40.BackColor = Color.Gold
        If antal_filtertyper_grundram(37) = True Then Form12.Button41.BackColor = Color.Gold
        If antal_filtertyper_grundram(38) = True Then Form12.Button42.BackColor = Color.Gold
        If antal_filtertyper_grundram(39) = True Then Form12.Button43.BackColor = Color.Gold
        If antal_filtertyper_grundram(40) = True Then Form12.Button44.BackColor = Color.Gold
        If antal_filtertyper_grundram(41) = True Then Form12.Button45.BackColor = Color.Gold
        If antal_filtertyper_grundram(42) = True Then Form12.Button46.BackColor = Color.Gold
        If antal_filtertyper_grundram(43) = True Then Form12.Button47.BackColor = Color.Gold
        If antal_filtertyper_grundram(44) = True Then Form12.Button48.BackColor = Color.Gold
        If antal_filtertyper_grundram(45) = True Then Form12.Button49.BackColor = Color.Gold
        If antal_filtertyper_grundram(46) = True Then Form12.Button50.BackColor = Color.Gold
        If antal_filtertyper_grundram(47) = True Then Form12.Button51.BackColor = Color.Gold
        If antal_filtertyper_grundram(48) = True Then Form12.Button52.BackColor = Color.Gold
        If antal_filtertyper_grundram(49) = True Then Form12.Button53.BackColor = Color.Gold
        If antal_filtertyper_grundram(50) = True Then Form12.Button54.BackColor = Color.Gold

        ' The list and text box are emptied before refilling, so loading twice does not append a
        ' second copy of the names.
        Form12.ListBox1.Items.Clear()
        Form12.TextBox1.Text = ""
        ' A count of zero or less skips the loop and leaves ListBox1 empty.
        If antal_filtertyp_grundram > 0 Then

            ' The loop is 1-based: with antal_filtertyp_grundram = 3 it adds
            ' filtertyp_grundram(1), (2) and (3), and element 0 is never shown. The array must
            ' reach index antal_filtertyp_grundram, or the loop throws partway and leaves the list
            ' partly filled.
            For i As Integer = 1 To antal_filtertyp_grundram
                Form12.ListBox1.Items.Add(filtertyp_grundram(i))
            Next
        End If

        ' These two calls run only after the colours and the list already hold the loaded system,
        ' so anything they read from Form12 sees the new state rather than the old one.
        Form3.Laddaform12()
        Form12.check_filtertyp()


    End Sub
    ''' <summary>
    ''' Uses the same reset-then-mark pattern for four buttons on Form15 driven by
    ''' antal_ekt_tripplar_grundram, then calls Form3.Laddaform15 and
    ''' Form15.check_antal_ekt_tripplar_grundram. It touches no other Form15 buttons, so the other
    ''' triple groups keep their colours.
    ''' </summary>
    Sub Ladda_antal_ekt_tripplar_grundram()

        Form15.Button60.BackColor = Color.White
        Form15.Button59.BackColor = Color.White
        Form15.Button58.BackColor = Color.White
        Form15.Button57.BackColor = Color.White

        ' The mapping runs downward: index 0 marks Button60, 1 marks Button59, 2 marks Button58
        ' and 3 marks Button57. Several flags may be True at once, and each then turns its own
        ' button gold.
        If antal_ekt_tripplar_grundram(0) = True Then
            Form15.Button60.BackColor = Color.Gold
        End If
        If antal_ekt_tripplar_grundram(1) = True Then
            Form15.Button59.BackColor = Color.Gold
        End If
        If antal_ekt_tripplar_grundram(2) = True Then
            Form15.Button58.BackColor = Color.Gold
        End If
        If antal_ekt_tripplar_grundram(3) = True Then
            Form15.Button57.BackColor = Color.Gold
        End If

        ' Each triple loader calls Form3.Laddaform15 itself, so loading all five groups in a row
        ' runs it five times. The check call that follows is specific to this group.
        Form3.Laddaform15()
        Form15.check_antal_ekt_tripplar_grundram()


    End Sub
    ''' <summary>
    ''' Handles the five-button group Button70 to Button66 on Form15 from
    ''' antal_1x2_tripplar_grundram, one more element than the other triple groups read.
    ''' </summary>
    Sub Ladda_antal_1x2_tripplar_grundram()

        Form15.Button70.BackColor = Color.White
        Form15.Button69.BackColor = Color.White
        Form15.Button68.BackColor = Color.White
        Form15.Button67.BackColor = Color.White
        Form15.Button66.BackColor = Color.White

        ' The mapping descends again: index 0 is Button70 and index 4 is Button66, so the array
        ' needs at least five elements.
        If antal_1x2_tripplar_grundram(0) = True Then
            Form15.Button70.BackColor = Color.Gold
        End If
        If antal_1x2_tripplar_grundram(1) = True Then
            Form15.Button69.BackColor = Color.Gold
        End If
        If antal_1x2_tripplar_grundram(2) = True Then
            Form15.Button68.BackColor = Color.Gold
        End If
        If antal_1x2_tripplar_grundram(3) = True Then
            Form15.Button67.BackColor = Color.Gold
        End If
        If antal_1x2_tripplar_grundram(4) = True Then
            Form15.Button66.BackColor = Color.Gold
        End If

        ' Laddaform15 runs before the group check, matching the order used by every loader in this
        ' class.
        Form3.Laddaform15()
        Form15.check_antal_1x2_tripplar_grundram()


    End Sub
    ''' <summary>
    ''' Resets and marks Button45 to Button42 on Form15 from antaltvaor_tripplar_grundram, then runs
    ''' this group's check.
    ''' </summary>
    Sub Ladda_antal_tvaor_tripplar_grundram()

        Form15.Button45.BackColor = Color.White
        Form15.Button44.BackColor = Color.White
        Form15.Button43.BackColor = Color.White
        Form15.Button42.BackColor = Color.White

        ' Index 0 is Button45 and index 3 is Button42. An all-False array leaves all four buttons
        ' white.
        If antaltvaor_tripplar_grundram(0) = True Then
            Form15.Button45.BackColor = Color.Gold
        End If
        If antaltvaor_tripplar_grundram(1) = True Then
            Form15.Button44.BackColor = Color.Gold
        End If
        If antaltvaor_tripplar_grundram(2) = True Then
            Form15.Button43.BackColor = Color.Gold
        End If
        If antaltvaor_tripplar_grundram(3) = True Then
            Form15.Button42.BackColor = Color.Gold
        End If

        Form3.Laddaform15()
        Form15.check_antal_tvaor_tripplar_grundram()


    End Sub
    ''' <summary>
    ''' Applies the same four-button pattern to Button30 to Button27 on Form15, driven by
    ''' antalkryss_tripplar_grundram and followed by check_antal_kryss_tripplar_grundram.
    ''' </summary>
    Sub Ladda_antal_kryss_tripplar_grundram()

        Form15.Button30.BackColor = Color.White
        Form15.Button29.BackColor = Color.White
        Form15.Button28.BackColor = Color.White
        Form15.Button27.BackColor = Color.White

        ' Index 0 is Button30 and index 3 is Button27. Only indexes 0 to 3 are read.
        If antalkryss_tripplar_grundram(0) = True Then
            Form15.Button30.BackColor = Color.Gold
        End If
        If antalkryss_tripplar_grundram(1) = True Then
            Form15.Button29.BackColor = Color.Gold
        End If
        If antalkryss_tripplar_grundram(2) = True Then
            Form15.Button28.BackColor = Color.Gold
        End If
        If antalkryss_tripplar_grundram(3) = True Then
            Form15.Button27.BackColor = Color.Gold
        End If

        Form3.Laddaform15()
        Form15.check_antal_kryss_tripplar_grundram()


    End Sub
    ''' <summary>
    ''' This is the only triple group whose buttons run upward: Button1 to Button4 on Form15 follow
    ''' antalettor_tripplar_grundram indexes 0 to 3 in the same order.
    ''' </summary>
    Sub Ladda_antal_ettor_tripplar_grundram()

        Form15.Button1.BackColor = Color.White
        Form15.Button2.BackColor = Color.White
        Form15.Button3.BackColor = Color.White
        Form15.Button4.BackColor = Color.White

        ' Index 0 marks Button1 and index 3 marks Button4, so a flag's position matches the button
        ' number minus one.
        If antalettor_tripplar_grundram(0) = True Then
            Form15.Button1.BackColor = Color.Gold
        End If
        If antalettor_tripplar_grundram(1) = True Then
            Form15.Button2.BackColor = Color.Gold
        End If
        If antalettor_tripplar_grundram(2) = True Then
            Form15.Button3.BackColor = Color.Gold
        End If
        If antalettor_tripplar_grundram(3) = True Then
            Form15.Button4.BackColor = Color.Gold
        End If

        Form3.Laddaform15()
        Form15.check_antal_ettor_tripplar_grundram()


    End Sub
    ''' <summary>
    ''' Switches to Form14 and its six-button group Button60 to Button55, driven by
    ''' antal_ekt_dubletter_grundram. It finishes with Form3.Laddaform14 and
    ''' Form14.check_antal_ekt_dubletter_grundram.
    ''' </summary>
    Sub Ladda_antal_ekt_dubletter_grundram()

        Form14.Button60.BackColor = Color.White
        Form14.Button59.BackColor = Color.White
        Form14.Button58.BackColor = Color.White
        Form14.Button57.BackColor = Color.White
        Form14.Button56.BackColor = Color.White
        Form14.Button55.BackColor = Color.White

        ' Index 0 marks Button60 and index 5 marks Button55, so indexes 0 to 5 must exist.
        If antal_ekt_dubletter_grundram(0) = True Then
            Form14.Button60.BackColor = Color.Gold
        End If
        If antal_ekt_dubletter_grundram(1) = True Then
            Form14.Button59.BackColor = Color.Gold
        End If
        If antal_ekt_dubletter_grundram(2) = True Then
            Form14.Button58.BackColor = Color.Gold
        End If
        If antal_ekt_dubletter_grundram(3) = True Then
            Form14.Button57.BackColor = Color.Gold
        End If
        If antal_ekt_dubletter_grundram(4) = True Then
            Form14.Button56.BackColor = Color.Gold
        End If
        If antal_ekt_dubletter_grundram(5) = True Then
            Form14.Button55.BackColor = Color.Gold
        End If

        ' As on Form15, the form-wide Laddaform14 runs before the group check, and each double
        ' loader calls it again.
        Form3.Laddaform14()
        Form14.check_antal_ekt_dubletter_grundram()


    End Sub
    ''' <summary>
    ''' Eight buttons, Button70 to Button77 on Form14, follow antal_1x2_dubletter_grundram. This is
    ''' the largest group outside Form12.
    ''' </summary>
    Sub Ladda_antal_1x2_dubletter_grundram()

        Form14.Button70.BackColor = Color.White
        Form14.Button71.BackColor = Color.White
        Form14.Button72.BackColor = Color.White
        Form14.Button73.BackColor = Color.White
        Form14.Button74.BackColor = Color.White
        Form14.Button75.BackColor = Color.White
        Form14.Button76.BackColor = Color.White
        Form14.Button77.BackColor = Color.White

        ' Unlike the ekt group on the same form, this mapping ascends: index 0 is Button70, index
        ' 3 is Button73 and index 7 is Button77.
        If antal_1x2_dubletter_grundram(0) = True Then
            Form14.Button70.BackColor = Color.Gold
        End If
        If antal_1x2_dubletter_grundram(1) = True Then
            Form14.Button71.BackColor = Color.Gold
        End If
        If antal_1x2_dubletter_grundram(2) = True Then
            Form14.Button72.BackColor = Color.Gold
        End If
        If antal_1x2_dubletter_grundram(3) = True Then
            Form14.Button73.BackColor = Color.Gold
        End If
        If antal_1x2_dubletter_grundram(4) = True Then
            Form14.Button74.BackColor = Color.Gold
        End If
        If antal_1x2_dubletter_grundram(5) = True Then
            Form14.Button75.BackColor = Color.Gold
        End If
        If antal_1x2_dubletter_grundram(6) = True Then
            Form14.Button76.BackColor = Color.Gold
        End If
        If antal_1x2_dubletter_grundram(7) = True Then
            Form14.Button77.BackColor = Color.Gold
        End If

        ' Both calls run only after all eight colours are set, keeping the same order as the other
        ' loaders.
        Form3.Laddaform14()
        Form14.check_antal_1x2_dubletter_grundram()


    End Sub
    ''' <summary>
    ''' Six buttons, Button45 down to Button40 on Form14, are set from
    ''' antaltvaor_dubletter_grundram.
    ''' </summary>
    Sub Ladda_antal_tvaor_dubletter_grundram()

        Form14.Button45.BackColor = Color.White
        Form14.Button44.BackColor = Color.White
        Form14.Button43.BackColor = Color.White
        Form14.Button42.BackColor = Color.White
        Form14.Button41.BackColor = Color.White
        Form14.Button40.BackColor = Color.White

        ' Index 0 is Button45 and index 5 is Button40. The buttons with the same numbers on Form15
        ' belong to a different form and are not touched here.
        If antaltvaor_dubletter_grundram(0) = True Then
            Form14.Button45.BackColor = Color.Gold
        End If
        If antaltvaor_dubletter_grundram(1) = True Then
            Form14.Button44.BackColor = Color.Gold
        End If
        If antaltvaor_dubletter_grundram(2) = True Then
            Form14.Button43.BackColor = Color.Gold
        End If
        If antaltvaor_dubletter_grundram(3) = True Then
            Form14.Button42.BackColor = Color.Gold
        End If
        If antaltvaor_dubletter_grundram(4) = True Then
            Form14.Button41.BackColor = Color.Gold
        End If
        If antaltvaor_dubletter_grundram(5) = True Then
            Form14.Button40.BackColor = Color.Gold
        End If

        Form3.Laddaform14()
        Form14.check_antal_tvaor_dubletter_grundram()


    End Sub
    ''' <summary>
    ''' Six buttons, Button30 down to Button25 on Form14, are set from
    ''' antalkryss_dubletter_grundram, followed by check_antal_kryss_dubletter_grundram.
    ''' </summary>
    Sub Ladda_antal_kryss_dubletter_grundram()

        Form14.Button30.BackColor = Color.White
        Form14.Button29.BackColor = Color.White
        Form14.Button28.BackColor = Color.White
        Form14.Button27.BackColor = Color.White
        Form14.Button26.BackColor = Color.White
        Form14.Button25.BackColor = Color.White

        ' Index 0 marks Button30 and index 5 marks Button25. Flags beyond index 5 are never read.
        If antalkryss_dubletter_grundram(0) = True Then
            Form14.Button30.BackColor = Color.Gold
        End If
        If antalkryss_dubletter_grundram(1) = True Then
            Form14.Button29.BackColor = Color.Gold
        End If
        If antalkryss_dubletter_grundram(2) = True Then
            Form14.Button28.BackColor = Color.Gold
        End If
        If antalkryss_dubletter_grundram(3) = True Then
            Form14.Button27.BackColor = Color.Gold
        End If
        If antalkryss_dubletter_grundram(4) = True Then
            Form14.Button26.BackColor = Color.Gold
        End If
        If antalkryss_dubletter_grundram(5) = True Then
            Form14.Button25.BackColor = Color.Gold
        End If

        ' The last step follows the same order as the others: reload Form14, then run this group's
        ' check.
        Form3.Laddaform14()
        Form14.check_antal_kryss_dubletter_grundram()


    End Sub
End Class
