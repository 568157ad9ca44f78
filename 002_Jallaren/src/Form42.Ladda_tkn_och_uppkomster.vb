Partial Public Class Form42
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Repaints the eleven-button grid on Form24 from antal_tkn4_grundram, reading indices 1
    ''' through 11. The array therefore needs at least twelve elements, and index 0 is never read.
    ''' Buttons map in the order 44, 43, 42, 41, 40, then 17 to 22, so grid position does not follow
    ''' button numbering. Form24 and the other forms are reached through their Visual Basic default
    ''' instances, so the changes land on whichever instance those names refer to.
    ''' </summary>
    Public Sub Ladda_tkn4_grundram()

        ' Every button is reset to white before any is painted gold, so a count that was gold on
        ' an earlier load but is now not True does not stay gold.
        Form24.Button44.BackColor = Color.White
        Form24.Button43.BackColor = Color.White
        Form24.Button42.BackColor = Color.White
        Form24.Button41.BackColor = Color.White
        Form24.Button40.BackColor = Color.White
        Form24.Button17.BackColor = Color.White
        Form24.Button18.BackColor = Color.White
        Form24.Button19.BackColor = Color.White
        Form24.Button20.BackColor = Color.White
        Form24.Button21.BackColor = Color.White
        Form24.Button22.BackColor = Color.White

        ' Only an entry equal to True turns its button gold. For example, if only indices 1 and 6
        ' are True, Button44 and Button17 end gold and the other nine stay white.
        If antal_tkn4_grundram(1) = True Then
            Form24.Button44.BackColor = Color.Gold
        End If

        If antal_tkn4_grundram(2) = True Then
            Form24.Button43.BackColor = Color.Gold
        End If

        If antal_tkn4_grundram(3) = True Then
            Form24.Button42.BackColor = Color.Gold
        End If

        If antal_tkn4_grundram(4) = True Then
            Form24.Button41.BackColor = Color.Gold
        End If

        If antal_tkn4_grundram(5) = True Then
            Form24.Button40.BackColor = Color.Gold
        End If

        If antal_tkn4_grundram(6) = True Then
            Form24.Button17.BackColor = Color.Gold
        End If

        If antal_tkn4_grundram(7) = True Then
            Form24.Button18.BackColor = Color.Gold
        End If

        If antal_tkn4_grundram(8) = True Then
            Form24.Button19.BackColor = Color.Gold
        End If

        If antal_tkn4_grundram(9) = True Then
            Form24.Button20.BackColor = Color.Gold
        End If

        If antal_tkn4_grundram(10) = True Then
            Form24.Button21.BackColor = Color.Gold
        End If

        If antal_tkn4_grundram(11) = True Then
            Form24.Button22.BackColor = Color.Gold
        End If

        ' Form24's own check runs before Form3 reloads Form24, which is the reverse of the order
        ' used by the Form23 routines below. If an index is past the end of the array, an
        ' IndexOutOfRangeException is thrown after some buttons have already been repainted, and
        ' neither of these calls runs.
        Form24.check_tkn4()
        Form3.Laddaform24()


    End Sub

    ''' <summary>
    ''' Follows the same pattern as the tkn4 routine for the twelve-button grid fed by
    ''' antal_tkn3_grundram. It reads indices 1 through 12, so the array needs at least thirteen
    ''' elements. Button29 down to Button25 take indices 1 to 5, then Button1 takes 6 and Button11
    ''' to Button16 take 7 to 12.
    ''' </summary>
    Public Sub Ladda_tkn3_grundram()

        Form24.Button29.BackColor = Color.White
        Form24.Button28.BackColor = Color.White
        Form24.Button27.BackColor = Color.White
        Form24.Button26.BackColor = Color.White
        Form24.Button25.BackColor = Color.White
        Form24.Button1.BackColor = Color.White
        Form24.Button11.BackColor = Color.White
        Form24.Button12.BackColor = Color.White
        Form24.Button13.BackColor = Color.White
        Form24.Button14.BackColor = Color.White
        Form24.Button15.BackColor = Color.White
        Form24.Button16.BackColor = Color.White

        ' If, for instance, indices 2 and 7 are True, Button28 and Button11 end gold and the rest
        ' stay white.
        If antal_tkn3_grundram(1) = True Then
            Form24.Button29.BackColor = Color.Gold
        End If

        If antal_tkn3_grundram(2) = True Then
            Form24.Button28.BackColor = Color.Gold
        End If

        If antal_tkn3_grundram(3) = True Then
            Form24.Button27.BackColor = Color.Gold
        End If

        If antal_tkn3_grundram(4) = True Then
            Form24.Button26.BackColor = Color.Gold
        End If

        If antal_tkn3_grundram(5) = True Then
            Form24.Button25.BackColor = Color.Gold
        End If

        If antal_tkn3_grundram(6) = True Then
            Form24.Button1.BackColor = Color.Gold
        End If

        If antal_tkn3_grundram(7) = True Then
            Form24.Button11.BackColor = Color.Gold
        End If

        If antal_tkn3_grundram(8) = True Then
            Form24.Button12.BackColor = Color.Gold
        End If

        If antal_tkn3_grundram(9) = True Then
            Form24.Button13.BackColor = Color.Gold
        End If

        If antal_tkn3_grundram(10) = True Then
            Form24.Button14.BackColor = Color.Gold
        End If

        If antal_tkn3_grundram(11) = True Then
            Form24.Button15.BackColor = Color.Gold
        End If

        If antal_tkn3_grundram(12) = True Then
            Form24.Button16.BackColor = Color.Gold
        End If

        ' check_tkn3 is called before Form3 reloads Form24, matching the other Form24 routines.
        Form24.check_tkn3()
        Form3.Laddaform24()


    End Sub

    ''' <summary>
    ''' Unlike the other routines, this one reads no selection array. It reloads Form68 through
    ''' Form3, has Form68 recolour its buttons, clears utgangsramsreduceringklar and paints Form2's
    ''' Button6 white.
    ''' </summary>
    Public Sub ladda_e_stigande()

        Form3.Laddaform68()
        Form68.Check_knappar_farg()
        ' Cleared after Form68 has been reloaded and recoloured, so anything reading the flag
        ' afterward sees False whatever its earlier value.
        utgangsramsreduceringklar = False

        ' Whitened alongside the flag reset, so Form2's Button6 and utgangsramsreduceringklar
        ' change together on every call.
        Form2.Button6.BackColor = Color.White

    End Sub

    ''' <summary>
    ''' Nine-button version for antal_tkn2_grundram. Indices 1 through 9 map in order to Button2
    ''' through Button10, so the array needs at least ten elements and index 0 is ignored.
    ''' </summary>
    Public Sub Ladda_tkn2_grundram()

        Form24.Button2.BackColor = Color.White
        Form24.Button3.BackColor = Color.White
        Form24.Button4.BackColor = Color.White
        Form24.Button5.BackColor = Color.White
        Form24.Button6.BackColor = Color.White
        Form24.Button7.BackColor = Color.White
        Form24.Button8.BackColor = Color.White
        Form24.Button9.BackColor = Color.White
        Form24.Button10.BackColor = Color.White

        ' Example: with only index 9 True, Button10 ends gold and Button2 to Button9 stay white.
        If antal_tkn2_grundram(1) = True Then
            Form24.Button2.BackColor = Color.Gold
        End If

        If antal_tkn2_grundram(2) = True Then
            Form24.Button3.BackColor = Color.Gold
        End If

        If antal_tkn2_grundram(3) = True Then
            Form24.Button4.BackColor = Color.Gold
        End If

        If antal_tkn2_grundram(4) = True Then
            Form24.Button5.BackColor = Color.Gold
        End If

        If antal_tkn2_grundram(5) = True Then
            Form24.Button6.BackColor = Color.Gold
        End If

        If antal_tkn2_grundram(6) = True Then
            Form24.Button7.BackColor = Color.Gold
        End If

        If antal_tkn2_grundram(7) = True Then
            Form24.Button8.BackColor = Color.Gold
        End If

        If antal_tkn2_grundram(8) = True Then
            Form24.Button9.BackColor = Color.Gold
        End If

        If antal_tkn2_grundram(9) = True Then
            Form24.Button10.BackColor = Color.Gold
        End If

        Form24.check_tkn2()
        Form3.Laddaform24()


    End Sub

    ''' <summary>
    ''' Repaints eight buttons on Form23 from antalekt_uppkomster. Unlike the Form24 routines, this
    ''' array is read from index 0, so indices 0 through 7 are used and at least eight elements are
    ''' required. Button60 down to Button55 take indices 0 to 5, then Button20 and Button21 take 6
    ''' and 7.
    ''' </summary>
    Public Sub Ladda_uppkomster_ekt_grundram()

        Form23.Button60.BackColor = Color.White
        Form23.Button59.BackColor = Color.White
        Form23.Button58.BackColor = Color.White
        Form23.Button57.BackColor = Color.White
        Form23.Button56.BackColor = Color.White
        Form23.Button55.BackColor = Color.White
        Form23.Button20.BackColor = Color.White
        Form23.Button21.BackColor = Color.White


        ' With index 0 True and the rest not True, only Button60 ends gold.
        If antalekt_uppkomster(0) = True Then
            Form23.Button60.BackColor = Color.Gold
        End If

        If antalekt_uppkomster(1) = True Then
            Form23.Button59.BackColor = Color.Gold
        End If

        If antalekt_uppkomster(2) = True Then
            Form23.Button58.BackColor = Color.Gold
        End If

        If antalekt_uppkomster(3) = True Then
            Form23.Button57.BackColor = Color.Gold
        End If

        If antalekt_uppkomster(4) = True Then
            Form23.Button56.BackColor = Color.Gold
        End If

        If antalekt_uppkomster(5) = True Then
            Form23.Button55.BackColor = Color.Gold
        End If

        If antalekt_uppkomster(6) = True Then
            Form23.Button20.BackColor = Color.Gold
        End If

        If antalekt_uppkomster(7) = True Then
            Form23.Button21.BackColor = Color.Gold
        End If


        ' Here Form3 reloads Form23 first and Form23's check runs second. The Form24 routines run
        ' their check before the reload, and nothing shown here indicates the two orders give the
        ' same result, so keep each as written.
        Form3.Laddaform23()
        Form23.Check_antal_ekt_uppkomster()

    End Sub

    ''' <summary>
    ''' Largest grid, with fifteen buttons read from antal1x2_uppkomster indices 0 through 14, so
    ''' the array needs at least fifteen elements. Button70 to Button77 take indices 0 to 7, and
    ''' Button13 to Button19 take 8 to 14.
    ''' </summary>
    Public Sub Ladda_uppkomster_1x2_grundram()

        Form23.Button70.BackColor = Color.White
        Form23.Button71.BackColor = Color.White
        Form23.Button72.BackColor = Color.White
        Form23.Button73.BackColor = Color.White
        Form23.Button74.BackColor = Color.White
        Form23.Button75.BackColor = Color.White
        Form23.Button76.BackColor = Color.White
        Form23.Button77.BackColor = Color.White
        Form23.Button13.BackColor = Color.White
        Form23.Button14.BackColor = Color.White
        Form23.Button15.BackColor = Color.White
        Form23.Button16.BackColor = Color.White
        Form23.Button17.BackColor = Color.White
        Form23.Button18.BackColor = Color.White
        Form23.Button19.BackColor = Color.White

        If antal1x2_uppkomster(0) = True Then
            Form23.Button70.BackColor = Color.Gold
        End If

        If antal1x2_uppkomster(1) = True Then
            Form23.Button71.BackColor = Color.Gold
        End If

        If antal1x2_uppkomster(2) = True Then
            Form23.Button72.BackColor = Color.Gold
        End If

        If antal1x2_uppkomster(3) = True Then
            Form23.Button73.BackColor = Color.Gold
        End If

        If antal1x2_uppkomster(4) = True Then
            Form23.Button74.BackColor = Color.Gold
        End If

        If antal1x2_uppkomster(5) = True Then
            Form23.Button75.BackColor = Color.Gold
        End If

        If antal1x2_uppkomster(6) = True Then
            Form23.Button76.BackColor = Color.Gold
        End If

        If antal1x2_uppkomster(7) = True Then
            Form23.Button77.BackColor = Color.Gold
        End If

        ' Index 8 is where the mapping jumps from Button77 to Button13. For example, indices 8 and
        ' 14 True give gold on Button13 and Button19 only.
        If antal1x2_uppkomster(8) = True Then
            Form23.Button13.BackColor = Color.Gold
        End If

        If antal1x2_uppkomster(9) = True Then
            Form23.Button14.BackColor = Color.Gold
        End If

        If antal1x2_uppkomster(10) = True Then
            Form23.Button15.BackColor = Color.Gold
        End If

        If antal1x2_uppkomster(11) = True Then
            Form23.Button16.BackColor = Color.Gold
        End If

        If antal1x2_uppkomster(12) = True Then
            Form23.Button17.BackColor = Color.Gold
        End If

        If antal1x2_uppkomster(13) = True Then
            Form23.Button18.BackColor = Color.Gold
        End If

        If antal1x2_uppkomster(14) = True Then
            Form23.Button19.BackColor = Color.Gold
        End If

        ' Uses the same reload-then-check order as the other Form23 routines.
        Form3.Laddaform23()
        Form23.Check_antal_1x2_uppkomster()

    End Sub

    ''' <summary>
    ''' Eight-button grid for antaltvaor_uppkomster, indices 0 to 7. Button45 down to Button40 take
    ''' 0 to 5, then Button11 and Button12 take 6 and 7.
    ''' </summary>
    Public Sub Ladda_uppkomster_tvaor_grundram()

        Form23.Button45.BackColor = Color.White
        Form23.Button44.BackColor = Color.White
        Form23.Button43.BackColor = Color.White
        Form23.Button42.BackColor = Color.White
        Form23.Button41.BackColor = Color.White
        Form23.Button40.BackColor = Color.White
        Form23.Button11.BackColor = Color.White
        Form23.Button12.BackColor = Color.White

        ' For example, indices 0 and 7 True leave Button45 and Button12 gold and the six between
        ' them white.
        If antaltvaor_uppkomster(0) = True Then
            Form23.Button45.BackColor = Color.Gold
        End If

        If antaltvaor_uppkomster(1) = True Then
            Form23.Button44.BackColor = Color.Gold
        End If

        If antaltvaor_uppkomster(2) = True Then
            Form23.Button43.BackColor = Color.Gold
        End If

        If antaltvaor_uppkomster(3) = True Then
            Form23.Button42.BackColor = Color.Gold
        End If

        If antaltvaor_uppkomster(4) = True Then
            Form23.Button41.BackColor = Color.Gold
        End If

        If antaltvaor_uppkomster(5) = True Then
            Form23.Button40.BackColor = Color.Gold
        End If

        If antaltvaor_uppkomster(6) = True Then
            Form23.Button11.BackColor = Color.Gold
        End If

        If antaltvaor_uppkomster(7) = True Then
            Form23.Button12.BackColor = Color.Gold
        End If

        Form3.Laddaform23()
        Form23.Check_antal_tvaor_uppkomster()

    End Sub

    ''' <summary>
    ''' Eight-button grid for antalkryss_uppkomster, indices 0 to 7. Button30 down to Button25 take
    ''' 0 to 5, then Button9 and Button10 take 6 and 7.
    ''' </summary>
    Public Sub Ladda_uppkomster_kryss_grundram()

        Form23.Button30.BackColor = Color.White
        Form23.Button29.BackColor = Color.White
        Form23.Button28.BackColor = Color.White
        Form23.Button27.BackColor = Color.White
        Form23.Button26.BackColor = Color.White
        Form23.Button25.BackColor = Color.White
        Form23.Button9.BackColor = Color.White
        Form23.Button10.BackColor = Color.White


        ' Each test only paints gold and nothing here turns a button back to white, which is why
        ' the reset above must come first.
        If antalkryss_uppkomster(0) = True Then
            Form23.Button30.BackColor = Color.Gold
        End If

        If antalkryss_uppkomster(1) = True Then
            Form23.Button29.BackColor = Color.Gold
        End If

        If antalkryss_uppkomster(2) = True Then
            Form23.Button28.BackColor = Color.Gold
        End If

        If antalkryss_uppkomster(3) = True Then
            Form23.Button27.BackColor = Color.Gold
        End If

        If antalkryss_uppkomster(4) = True Then
            Form23.Button26.BackColor = Color.Gold
        End If

        If antalkryss_uppkomster(5) = True Then
            Form23.Button25.BackColor = Color.Gold
        End If

        If antalkryss_uppkomster(6) = True Then
            Form23.Button9.BackColor = Color.Gold
        End If

        If antalkryss_uppkomster(7) = True Then
            Form23.Button10.BackColor = Color.Gold
        End If

        Form3.Laddaform23()
        Form23.Check_antal_kryss_uppkomster()

    End Sub

    ''' <summary>
    ''' Eight-button grid for antalettor_uppkomster. It is the only Form23 routine whose buttons map
    ''' in straight order, from index 0 to Button1 through index 7 to Button8.
    ''' </summary>
    Public Sub Ladda_uppkomster_ettor_grundram()

        Form23.Button1.BackColor = Color.White
        Form23.Button2.BackColor = Color.White
        Form23.Button3.BackColor = Color.White
        Form23.Button4.BackColor = Color.White
        Form23.Button5.BackColor = Color.White
        Form23.Button6.BackColor = Color.White
        Form23.Button7.BackColor = Color.White
        Form23.Button8.BackColor = Color.White

        ' Example: index 3 True alone leaves only Button4 gold.
        If antalettor_uppkomster(0) = True Then
            Form23.Button1.BackColor = Color.Gold
        End If

        If antalettor_uppkomster(1) = True Then
            Form23.Button2.BackColor = Color.Gold
        End If

        If antalettor_uppkomster(2) = True Then
            Form23.Button3.BackColor = Color.Gold
        End If

        If antalettor_uppkomster(3) = True Then
            Form23.Button4.BackColor = Color.Gold
        End If

        If antalettor_uppkomster(4) = True Then
            Form23.Button5.BackColor = Color.Gold
        End If

        If antalettor_uppkomster(5) = True Then
            Form23.Button6.BackColor = Color.Gold
        End If

        If antalettor_uppkomster(6) = True Then
            Form23.Button7.BackColor = Color.Gold
        End If

        If antalettor_uppkomster(7) = True Then
            Form23.Button8.BackColor = Color.Gold
        End If

        ' Form23 is reloaded before Check_antal_ettor_uppkomster runs, as in the other Form23
        ' routines. An out-of-range index above would skip both calls.
        Form3.Laddaform23()
        Form23.Check_antal_ettor_uppkomster()

    End Sub


End Class
