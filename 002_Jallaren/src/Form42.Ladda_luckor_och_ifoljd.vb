Partial Public Class Form42
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Repaints fifteen buttons on Form10 from antalettor_lucka_grundram, then hands over to
    ''' Form3.Laddaform10 and Form10.check_antal_ettor_lucka_grundram. It has no access modifier, so
    ''' it is Public and other forms can call it. The repaint works in two passes: every button goes
    ''' White first and only the true flags turn Gold. The final color of each button therefore
    ''' depends on the array alone, and calling the method twice in a row gives the same picture.
    ''' The array must reach index 14. A shorter one throws IndexOutOfRangeException after the
    ''' reset, which leaves the buttons partly painted and skips the two closing calls.
    ''' </summary>
    Sub Ladda_antal_ettor_lucka_grundram()

        ''Vid uppstart måste alla knappar återställas

        Form10.Button1.BackColor = Color.White
        Form10.Button2.BackColor = Color.White
        Form10.Button3.BackColor = Color.White
        Form10.Button4.BackColor = Color.White
        Form10.Button5.BackColor = Color.White
        Form10.Button6.BackColor = Color.White
        Form10.Button7.BackColor = Color.White
        Form10.Button8.BackColor = Color.White
        Form10.Button9.BackColor = Color.White
        Form10.Button10.BackColor = Color.White
        Form10.Button11.BackColor = Color.White
        Form10.Button12.BackColor = Color.White
        Form10.Button13.BackColor = Color.White
        Form10.Button14.BackColor = Color.White
        Form10.Button15.BackColor = Color.White


        ' Indices map in ascending order here: flag 0 paints Button1 and flag n paints Button n+1,
        ' so a true at index 4 lights Button5. The Gold pass never sets White. That is why the
        ' reset above cannot be dropped: without it, a button lit by an earlier call would stay
        ' gold after its flag turned false.
        If antalettor_lucka_grundram(0) = True Then
            Form10.Button1.BackColor = Color.Gold
        End If
        If antalettor_lucka_grundram(1) = True Then
            Form10.Button2.BackColor = Color.Gold
        End If
        If antalettor_lucka_grundram(2) = True Then
            Form10.Button3.BackColor = Color.Gold
        End If
        If antalettor_lucka_grundram(3) = True Then
            Form10.Button4.BackColor = Color.Gold
        End If
        If antalettor_lucka_grundram(4) = True Then
            Form10.Button5.BackColor = Color.Gold
        End If
        If antalettor_lucka_grundram(5) = True Then
            Form10.Button6.BackColor = Color.Gold
        End If
        If antalettor_lucka_grundram(6) = True Then
            Form10.Button7.BackColor = Color.Gold
        End If
        If antalettor_lucka_grundram(7) = True Then
            Form10.Button8.BackColor = Color.Gold
        End If
        If antalettor_lucka_grundram(8) = True Then
            Form10.Button9.BackColor = Color.Gold
        End If
        If antalettor_lucka_grundram(9) = True Then
            Form10.Button10.BackColor = Color.Gold
        End If
        If antalettor_lucka_grundram(10) = True Then
            Form10.Button11.BackColor = Color.Gold
        End If
        If antalettor_lucka_grundram(11) = True Then
            Form10.Button12.BackColor = Color.Gold
        End If
        If antalettor_lucka_grundram(12) = True Then
            Form10.Button13.BackColor = Color.Gold
        End If
        If antalettor_lucka_grundram(13) = True Then
            Form10.Button14.BackColor = Color.Gold
        End If
        If antalettor_lucka_grundram(14) = True Then
            Form10.Button15.BackColor = Color.Gold
        End If

        ' Both calls come only after every button has its final color. The check is the last step,
        ' as in every method in this class.
        Form3.Laddaform10()
        Form10.check_antal_ettor_lucka_grundram()

    End Sub

    ''' <summary>
    ''' Applies the same two-pass repaint to Form9's block from Button60 down to Button46, driven by
    ''' antal_ekt_ifoljd_grundram and followed by Form3.Laddaform9 and
    ''' Form9.check_antal_ekt_ifoljd_grundram. This class refreshes four blocks of fifteen on Form9,
    ''' each through its own method. Each method touches only its own block, so the other three keep
    ''' whatever colors they had.
    ''' </summary>
    Sub Ladda_antal_ekt_ifoljd_grundram()

        ''Vid uppstart måste alla knappar återställas

        Form9.Button60.BackColor = Color.White
        Form9.Button59.BackColor = Color.White
        Form9.Button58.BackColor = Color.White
        Form9.Button57.BackColor = Color.White
        Form9.Button56.BackColor = Color.White
        Form9.Button55.BackColor = Color.White
        Form9.Button54.BackColor = Color.White
        Form9.Button53.BackColor = Color.White
        Form9.Button52.BackColor = Color.White
        Form9.Button51.BackColor = Color.White
        Form9.Button50.BackColor = Color.White
        Form9.Button49.BackColor = Color.White
        Form9.Button48.BackColor = Color.White
        Form9.Button47.BackColor = Color.White
        Form9.Button46.BackColor = Color.White


        ' This block runs downwards: flag i paints Button(60 - i). With true at indices 0 and 2
        ' only, Button60 and Button58 turn gold, while Button59 and Button57 through Button46 stay
        ' white. The numbering runs opposite to the Form10 block and to Form9's first block.
        If antal_ekt_ifoljd_grundram(0) = True Then
            Form9.Button60.BackColor = Color.Gold
        End If
        If antal_ekt_ifoljd_grundram(1) = True Then
            Form9.Button59.BackColor = Color.Gold
        End If
        If antal_ekt_ifoljd_grundram(2) = True Then
            Form9.Button58.BackColor = Color.Gold
        End If
        If antal_ekt_ifoljd_grundram(3) = True Then
            Form9.Button57.BackColor = Color.Gold
        End If
        If antal_ekt_ifoljd_grundram(4) = True Then
            Form9.Button56.BackColor = Color.Gold
        End If
        If antal_ekt_ifoljd_grundram(5) = True Then
            Form9.Button55.BackColor = Color.Gold
        End If
        If antal_ekt_ifoljd_grundram(6) = True Then
            Form9.Button54.BackColor = Color.Gold
        End If
        If antal_ekt_ifoljd_grundram(7) = True Then
            Form9.Button53.BackColor = Color.Gold
        End If
        If antal_ekt_ifoljd_grundram(8) = True Then
            Form9.Button52.BackColor = Color.Gold
        End If
        If antal_ekt_ifoljd_grundram(9) = True Then
            Form9.Button51.BackColor = Color.Gold
        End If
        If antal_ekt_ifoljd_grundram(10) = True Then
            Form9.Button50.BackColor = Color.Gold
        End If
        If antal_ekt_ifoljd_grundram(11) = True Then
            Form9.Button49.BackColor = Color.Gold
        End If
        If antal_ekt_ifoljd_grundram(12) = True Then
            Form9.Button48.BackColor = Color.Gold
        End If
        If antal_ekt_ifoljd_grundram(13) = True Then
            Form9.Button47.BackColor = Color.Gold
        End If
        If antal_ekt_ifoljd_grundram(14) = True Then
            Form9.Button46.BackColor = Color.Gold
        End If
        ' Form3.Laddaform9 is called here and again by the three other Form9 methods, so
        ' refreshing all four blocks in turn runs it four times. Each call still comes before that
        ' block's own check.
        Form3.Laddaform9()
        Form9.check_antal_ekt_ifoljd_grundram()

    End Sub

    ''' <summary>
    ''' Repaints Form9's Button45 down to Button31 from antaltvaor_ifoljd_grundram, then calls
    ''' Form3.Laddaform9 and Form9.check_antal_tvaor_ifoljd_grundram. Like the other methods, it
    ''' reads exactly indices 0 to 14, so any elements past index 14 have no button and are ignored.
    ''' </summary>
    Sub Ladda_antal_tvaor_ifoljd_grundram()

        ''Vid uppstart måste alla knappar återställas

        Form9.Button45.BackColor = Color.White
        Form9.Button44.BackColor = Color.White
        Form9.Button43.BackColor = Color.White
        Form9.Button42.BackColor = Color.White
        Form9.Button41.BackColor = Color.White
        Form9.Button40.BackColor = Color.White
        Form9.Button39.BackColor = Color.White
        Form9.Button38.BackColor = Color.White
        Form9.Button37.BackColor = Color.White
        Form9.Button36.BackColor = Color.White
        Form9.Button35.BackColor = Color.White
        Form9.Button34.BackColor = Color.White
        Form9.Button33.BackColor = Color.White
        Form9.Button32.BackColor = Color.White
        Form9.Button31.BackColor = Color.White


        ' Reversed again, with offset 45: flag i paints Button(45 - i). A true at index 14 alone
        ' turns only Button31 gold, and a true at index 0 alone turns only Button45 gold.
        If antaltvaor_ifoljd_grundram(0) = True Then
            Form9.Button45.BackColor = Color.Gold
        End If
        If antaltvaor_ifoljd_grundram(1) = True Then
            Form9.Button44.BackColor = Color.Gold
        End If
        If antaltvaor_ifoljd_grundram(2) = True Then
            Form9.Button43.BackColor = Color.Gold
        End If
        If antaltvaor_ifoljd_grundram(3) = True Then
            Form9.Button42.BackColor = Color.Gold
        End If
        If antaltvaor_ifoljd_grundram(4) = True Then
            Form9.Button41.BackColor = Color.Gold
        End If
        If antaltvaor_ifoljd_grundram(5) = True Then
            Form9.Button40.BackColor = Color.Gold
        End If
        If antaltvaor_ifoljd_grundram(6) = True Then
            Form9.Button39.BackColor = Color.Gold
        End If
        If antaltvaor_ifoljd_grundram(7) = True Then
            Form9.Button38.BackColor = Color.Gold
        End If
        If antaltvaor_ifoljd_grundram(8) = True Then
            Form9.Button37.BackColor = Color.Gold
        End If
        If antaltvaor_ifoljd_grundram(9) = True Then
            Form9.Button36.BackColor = Color.Gold
        End If
        If antaltvaor_ifoljd_grundram(10) = True Then
            Form9.Button35.BackColor = Color.Gold
        End If
        If antaltvaor_ifoljd_grundram(11) = True Then
            Form9.Button34.BackColor = Color.Gold
        End If
        If antaltvaor_ifoljd_grundram(12) = True Then
            Form9.Button33.BackColor = Color.Gold
        End If
        If antaltvaor_ifoljd_grundram(13) = True Then
            Form9.Button32.BackColor = Color.Gold
        End If
        If antaltvaor_ifoljd_grundram(14) = True Then
            Form9.Button31.BackColor = Color.Gold
        End If
        ' The colors are set first, then the shared Form3.Laddaform9 call precedes the
        ' block-specific check. This is the same sequence the sibling Form9 methods use.
        Form3.Laddaform9()
        Form9.check_antal_tvaor_ifoljd_grundram()
    End Sub

    ''' <summary>
    ''' Repaints Form9's Button30 down to Button16 from antalkryss_ifoljd_grundram, then calls
    ''' Form3.Laddaform9 and Form9.check_antal_kryss_ifoljd_grundram. The four Form9 blocks use
    ''' separate button ranges (1–15, 16–30, 31–45 and 46–60), so their paint steps never overwrite
    ''' each other's colors, whatever order the methods run in.
    ''' </summary>
    Sub Ladda_antal_kryss_ifoljd_grundram()

        ''Vid uppstart måste alla knappar återställas

        Form9.Button30.BackColor = Color.White
        Form9.Button29.BackColor = Color.White
        Form9.Button28.BackColor = Color.White
        Form9.Button27.BackColor = Color.White
        Form9.Button26.BackColor = Color.White
        Form9.Button25.BackColor = Color.White
        Form9.Button24.BackColor = Color.White
        Form9.Button23.BackColor = Color.White
        Form9.Button22.BackColor = Color.White
        Form9.Button21.BackColor = Color.White
        Form9.Button20.BackColor = Color.White
        Form9.Button19.BackColor = Color.White
        Form9.Button18.BackColor = Color.White
        Form9.Button17.BackColor = Color.White
        Form9.Button16.BackColor = Color.White


        ' Flag i paints Button(30 - i): index 0 lights Button30, index 7 lights Button23 and index
        ' 14 lights Button16. An all-false array leaves the whole block white, since nothing after
        ' the reset turns a button gold.
        If antalkryss_ifoljd_grundram(0) = True Then
            Form9.Button30.BackColor = Color.Gold
        End If
        If antalkryss_ifoljd_grundram(1) = True Then
            Form9.Button29.BackColor = Color.Gold
        End If
        If antalkryss_ifoljd_grundram(2) = True Then
            Form9.Button28.BackColor = Color.Gold
        End If
        If antalkryss_ifoljd_grundram(3) = True Then
            Form9.Button27.BackColor = Color.Gold
        End If
        If antalkryss_ifoljd_grundram(4) = True Then
            Form9.Button26.BackColor = Color.Gold
        End If
        If antalkryss_ifoljd_grundram(5) = True Then
            Form9.Button25.BackColor = Color.Gold
        End If
        If antalkryss_ifoljd_grundram(6) = True Then
            Form9.Button24.BackColor = Color.Gold
        End If
        If antalkryss_ifoljd_grundram(7) = True Then
            Form9.Button23.BackColor = Color.Gold
        End If
        If antalkryss_ifoljd_grundram(8) = True Then
            Form9.Button22.BackColor = Color.Gold
        End If
        If antalkryss_ifoljd_grundram(9) = True Then
            Form9.Button21.BackColor = Color.Gold
        End If
        If antalkryss_ifoljd_grundram(10) = True Then
            Form9.Button20.BackColor = Color.Gold
        End If
        If antalkryss_ifoljd_grundram(11) = True Then
            Form9.Button19.BackColor = Color.Gold
        End If
        If antalkryss_ifoljd_grundram(12) = True Then
            Form9.Button18.BackColor = Color.Gold
        End If
        If antalkryss_ifoljd_grundram(13) = True Then
            Form9.Button17.BackColor = Color.Gold
        End If
        If antalkryss_ifoljd_grundram(14) = True Then
            Form9.Button16.BackColor = Color.Gold
        End If
        ' These last two steps run after painting: the Form3 reload, then this block's check. If
        ' either throws, the new colors stay on screen, because nothing here restores them.
        Form3.Laddaform9()
        Form9.check_antal_kryss_ifoljd_grundram()
    End Sub

    ''' <summary>
    ''' Repaints Form9's first block, Button1 to Button15, from antalettor_ifoljd_grundram, then
    ''' calls Form3.Laddaform9 and Form9.check_antal_ettor_ifoljd_grundram. Unlike the other three
    ''' Form9 blocks, this one is numbered upwards, matching the Form10 method.
    ''' </summary>
    Sub Ladda_antal_ettor_ifoljd_grundram()

        ''Vid uppstart måste alla knappar återställas

        Form9.Button1.BackColor = Color.White
        Form9.Button2.BackColor = Color.White
        Form9.Button3.BackColor = Color.White
        Form9.Button4.BackColor = Color.White
        Form9.Button5.BackColor = Color.White
        Form9.Button6.BackColor = Color.White
        Form9.Button7.BackColor = Color.White
        Form9.Button8.BackColor = Color.White
        Form9.Button9.BackColor = Color.White
        Form9.Button10.BackColor = Color.White
        Form9.Button11.BackColor = Color.White
        Form9.Button12.BackColor = Color.White
        Form9.Button13.BackColor = Color.White
        Form9.Button14.BackColor = Color.White
        Form9.Button15.BackColor = Color.White


        ' Ascending mapping: flag i paints Button(i + 1), so index 0 is Button1 and index 14 is
        ' Button15. A true at index 9 lights Button10.
        If antalettor_ifoljd_grundram(0) = True Then
            Form9.Button1.BackColor = Color.Gold
        End If
        If antalettor_ifoljd_grundram(1) = True Then
            Form9.Button2.BackColor = Color.Gold
        End If
        If antalettor_ifoljd_grundram(2) = True Then
            Form9.Button3.BackColor = Color.Gold
        End If
        If antalettor_ifoljd_grundram(3) = True Then
            Form9.Button4.BackColor = Color.Gold
        End If
        If antalettor_ifoljd_grundram(4) = True Then
            Form9.Button5.BackColor = Color.Gold
        End If
        If antalettor_ifoljd_grundram(5) = True Then
            Form9.Button6.BackColor = Color.Gold
        End If
        If antalettor_ifoljd_grundram(6) = True Then
            Form9.Button7.BackColor = Color.Gold
        End If
        If antalettor_ifoljd_grundram(7) = True Then
            Form9.Button8.BackColor = Color.Gold
        End If
        If antalettor_ifoljd_grundram(8) = True Then
            Form9.Button9.BackColor = Color.Gold
        End If
        If antalettor_ifoljd_grundram(9) = True Then
            Form9.Button10.BackColor = Color.Gold
        End If
        If antalettor_ifoljd_grundram(10) = True Then
            Form9.Button11.BackColor = Color.Gold
        End If
        If antalettor_ifoljd_grundram(11) = True Then
            Form9.Button12.BackColor = Color.Gold
        End If
        If antalettor_ifoljd_grundram(12) = True Then
            Form9.Button13.BackColor = Color.Gold
        End If
        If antalettor_ifoljd_grundram(13) = True Then
            Form9.Button14.BackColor = Color.Gold
        End If
        If antalettor_ifoljd_grundram(14) = True Then
            Form9.Button15.BackColor = Color.Gold
        End If
        ' Colors are final before either call, keeping the same paint, reload, check sequence as
        ' the rest of the class.
        Form3.Laddaform9()
        Form9.check_antal_ettor_ifoljd_grundram()
    End Sub

    ''' <summary>
    ''' Repaints Form5's Button60 down to Button46 from antal_ekt_grundram, then calls
    ''' Form3.Laddaform5 and Form5.Check_antal_ekt_grundram. It uses the same button numbers as the
    ''' antal_ekt_ifoljd_grundram block, but on Form5. The two methods therefore change different
    ''' controls and never affect each other's colors.
    ''' </summary>
    Sub Ladda_antal_ekt_grundram()

        ''Vid uppstart måste alla knappar återställas

        Form5.Button60.BackColor = Color.White
        Form5.Button59.BackColor = Color.White
        Form5.Button58.BackColor = Color.White
        Form5.Button57.BackColor = Color.White
        Form5.Button56.BackColor = Color.White
        Form5.Button55.BackColor = Color.White
        Form5.Button54.BackColor = Color.White
        Form5.Button53.BackColor = Color.White
        Form5.Button52.BackColor = Color.White
        Form5.Button51.BackColor = Color.White
        Form5.Button50.BackColor = Color.White
        Form5.Button49.BackColor = Color.White
        Form5.Button48.BackColor = Color.White
        Form5.Button47.BackColor = Color.White
        Form5.Button46.BackColor = Color.White

        ' Flag i paints Button(60 - i). With true at indices 1, 3 and 5, Button59, Button57 and
        ' Button55 turn gold and the other twelve stay white.
        If antal_ekt_grundram(0) = True Then
            Form5.Button60.BackColor = Color.Gold
        End If
        If antal_ekt_grundram(1) = True Then
            Form5.Button59.BackColor = Color.Gold
        End If
        If antal_ekt_grundram(2) = True Then
            Form5.Button58.BackColor = Color.Gold
        End If
        If antal_ekt_grundram(3) = True Then
            Form5.Button57.BackColor = Color.Gold
        End If
        If antal_ekt_grundram(4) = True Then
            Form5.Button56.BackColor = Color.Gold
        End If
        If antal_ekt_grundram(5) = True Then
            Form5.Button55.BackColor = Color.Gold
        End If
        If antal_ekt_grundram(6) = True Then
            Form5.Button54.BackColor = Color.Gold
        End If
        If antal_ekt_grundram(7) = True Then
            Form5.Button53.BackColor = Color.Gold
        End If
        If antal_ekt_grundram(8) = True Then
            Form5.Button52.BackColor = Color.Gold
        End If
        If antal_ekt_grundram(9) = True Then
            Form5.Button51.BackColor = Color.Gold
        End If
        If antal_ekt_grundram(10) = True Then
            Form5.Button50.BackColor = Color.Gold
        End If
        If antal_ekt_grundram(11) = True Then
            Form5.Button49.BackColor = Color.Gold
        End If
        If antal_ekt_grundram(12) = True Then
            Form5.Button48.BackColor = Color.Gold
        End If
        If antal_ekt_grundram(13) = True Then
            Form5.Button47.BackColor = Color.Gold
        End If
        If antal_ekt_grundram(14) = True Then
            Form5.Button46.BackColor = Color.Gold
        End If
        ' Form3.Laddaform5 and then Form5.Check_antal_ekt_grundram run once every button in this
        ' Form5 block holds its final color. The check's different capitalisation does not matter,
        ' because Visual Basic names are not case sensitive.
        Form3.Laddaform5()
        Form5.Check_antal_ekt_grundram()

    End Sub


End Class
