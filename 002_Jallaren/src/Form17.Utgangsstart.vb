Imports Newtonsoft.Json


Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the starting-frame filtering. It copies the base rows into the working list and turns
    ''' the utgangsfilter grid into per-filter slot lists. It then calls every filter family that
    ''' has at least one slot, in a fixed order. Last, it counts how often each sign appears per
    ''' match among the remaining rows. Two-decimal shares go into usystem_tabell, and whole-number
    ''' shares plus raw counts go into the grid on Form90. Progress is shown on Form2's bars and on
    ''' Label6.
    ''' </summary>
    Sub Utgangsstart()
        ' With this handler every runtime error resumes at the statement after the one that
        ' failed. A fault in one filter call or one grid write therefore lets the run carry on
        ' instead of leaving the sub.
        On Error GoTo errorhandler

        Form2.Label19.Text = "-"

        ' Reset here and set to 1 only at the very end, so it stays 0 whenever the run is
        ' cancelled.
        testade_utgangsrader = 0

        ' Counts every (slot, filter) pair marked in utgangsfilter. It is rebuilt from zero on
        ' each run by the loop below.
        totalt_antal_utgangsfilter = 0

        ' The start time is read right after the timer starts, and the elapsed time at the end is
        ' measured against it.
        Call HiResTimer_Start()
        starttiden = HiResTimer_GetElapsedTime()

        Dim y As Integer

        Dim y2 As Integer

        ' The filters and the tally work on filtreradenkelrad_usystem, so the base rows are copied
        ' into it first. filtreradenkelrad itself is not written by this sub, so the base rows
        ' stay intact for the next run.
        For x = 1 To antalet_kombinationer_grundram
            filtreradenkelrad_usystem(x) = filtreradenkelrad(x)
        Next

        ' Clears the per-filter counters and slot lists for indices 1 to 250 before they are
        ' rebuilt. This keeps selections from an earlier run from leaking into this one.
        For y = 1 To 250
            antal_tvingat(y) = 0

            For y2 = 1 To 250
                aktivt_tvingatfilter(y, y2) = 0
            Next
        Next

        Dim s, s2 As Integer

        ' utgangsfilter(s, s2) = 1 marks filter number s2 as chosen in slot s. For each filter,
        ' the chosen slots are appended in ascending s order. Example: if slots 4 and 9 both
        ' choose filter 23, antal_tvingat(23) becomes 2, aktivt_tvingatfilter(23, 1) = 4,
        ' aktivt_tvingatfilter(23, 2) = 9, and totalt_antal_utgangsfilter grows by 2.
        For s = 1 To 250
            For s2 = 1 To 250
                If utgangsfilter(s, s2) = 1 Then
                    antal_tvingat(s2) += 1
                    aktivt_tvingatfilter(s2, antal_tvingat(s2)) = s
                    totalt_antal_utgangsfilter += 1
                End If
            Next
        Next

        antalfilter = 0

        ' The three grids on this form are emptied before filtering starts, so no rows from the
        ' previous run stay visible while the new one is in progress.
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
        DataGridView5.Rows.Clear()

        ' The row count starts at the full base frame. The tally at the end reads this count and
        ' the first that many entries of filtreradenkelrad_usystem, so whatever the filter calls
        ' leave in those two is what gets counted.
        antalet_kombinationer_utgangsram = antalet_kombinationer_grundram

        ' Red marks the run as in progress. It turns light green only after every filter has
        ' finished, so a cancelled run leaves it red.
        Label6.BackColor = Color.Red

        Form2.ProgressBar2.Value = 0
        Form2.ProgressBar3.Value = 0
        ' DoEvents processes pending window messages. This lets the bars and labels repaint, and
        ' lets other event handlers, including any that change avbryt, run between filters.
        My.Application.DoEvents()

        ' From here on, each filter family is called only if at least one slot chose its number.
        ' The calls run in this fixed order, and most are followed by a check of avbryt. A cancel
        ' therefore takes effect between filters, not inside one.
        If antal_tvingat(1) > 0 Then
            Call Kontrollera_antalutgangsfilter_aktiva()
        End If

        ' Leaving here skips the tally and the Form90 update, so usystem_tabell and the Form90
        ' cells keep whatever values they already held.
        If avbryt = True Then
            Exit Sub
        End If

        ' Filters 23 to 26 run right after filter 1 and before the bar reaches 5. Call order is
        ' set by the order of these lines, not by the filter index.
        If antal_tvingat(23) > 0 Then
            Call Kontrollera_antalutgangsfilter_ettor_aktiva()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        If antal_tvingat(24) > 0 Then
            Call Kontrollera_antalutgangsfilter_kryss_aktiva()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        If antal_tvingat(25) > 0 Then
            Call Kontrollera_antalutgangsfilter_tvaor_aktiva()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        If antal_tvingat(26) > 0 Then
            Call Kontrollera_antalutgangsfilter_ekt_aktiva()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        ' Progress values are fixed milestones, not a fraction of filters done. They advance only
        ' at these points, so long stretches such as the series filters below show no change on
        ' the bar.
        Form2.ProgressBar2.Value = 5
        My.Application.DoEvents()

        If antal_tvingat(2) > 0 Then
            Call Kontrollera_antal_foljder_aktiva()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        If antal_tvingat(27) > 0 Then
            Call Kontrollera_antalutgangsfilter_foljderettor_aktiva()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        If antal_tvingat(28) > 0 Then
            Call Kontrollera_antalutgangsfilter_foljderkryss_aktiva()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        If antal_tvingat(29) > 0 Then
            Call Kontrollera_antalutgangsfilter_foljdertvaor_aktiva()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        If antal_tvingat(30) > 0 Then
            Call Kontrollera_antalutgangsfilter_foljderekt_aktiva()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        Form2.ProgressBar2.Value = 10
        My.Application.DoEvents()

        ' Filters 3 and 31 to 34 form the luckor group and run after the foljder group of 2 and 27
        ' to 30.
        If antal_tvingat(3) > 0 Then
            Call Kontrollera_antal_luckor_aktiva()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        If antal_tvingat(31) > 0 Then
            Call Kontrollera_antal_luckorettor_aktiva()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        If antal_tvingat(32) > 0 Then
            Call Kontrollera_antal_luckorkryss_aktiva()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        If antal_tvingat(33) > 0 Then
            Call Kontrollera_antal_luckortvaor_aktiva()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        If antal_tvingat(34) > 0 Then
            Call Kontrollera_antal_luckorekt_aktiva()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        ' Filters 82 to 94 are one call per series count, from singlar through trettlingar.
        ' DoEvents after each keeps the window responsive through this stretch.
        If antal_tvingat(82) > 0 Then
            Call Kontrollera_singlar_serie_1x2()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()

        If antal_tvingat(83) > 0 Then
            Call Kontrollera_dubbletter_serie_1x2()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()

        If antal_tvingat(84) > 0 Then
            Call Kontrollera_tripplar_serie_1x2()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()

        If antal_tvingat(85) > 0 Then
            Call Kontrollera_fyrlingar_serie_1x2()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()

        If antal_tvingat(86) > 0 Then
            Call Kontrollera_femlingar_serie_1x2()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()

        If antal_tvingat(87) > 0 Then
            Call Kontrollera_sexlingar_serie_1x2()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()

        If antal_tvingat(88) > 0 Then
            Call Kontrollera_sjulingar_serie_1x2()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()

        If antal_tvingat(89) > 0 Then
            Call Kontrollera_attlingar_serie_1x2()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()

        If antal_tvingat(90) > 0 Then
            Call Kontrollera_niolingar_serie_1x2()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()

        If antal_tvingat(91) > 0 Then
            Call Kontrollera_tiolingar_serie_1x2()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()

        If antal_tvingat(92) > 0 Then
            Call Kontrollera_elvingar_serie_1x2()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()

        If antal_tvingat(93) > 0 Then
            Call Kontrollera_tolvingar_serie_1x2()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()

        If antal_tvingat(94) > 0 Then
            Call Kontrollera_trettlingar_serie_1x2()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()

        ' Filters 95 to 107 run the same series sequence again in their _urad variants.
        If antal_tvingat(95) > 0 Then
            Call Kontrollera_singlar_serie_1x2_urad()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()


        If antal_tvingat(96) > 0 Then
            Call Kontrollera_dubbletter_serie_1x2_urad()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()


        If antal_tvingat(97) > 0 Then
            Call Kontrollera_tripplar_serie_1x2_urad()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()

        If antal_tvingat(98) > 0 Then
            Call Kontrollera_fyrlingar_serie_1x2_urad()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()


        If antal_tvingat(99) > 0 Then
            Call Kontrollera_femlingar_serie_1x2_urad()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()


        If antal_tvingat(100) > 0 Then
            Call Kontrollera_sexlingar_serie_1x2_urad()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()


        If antal_tvingat(101) > 0 Then
            Call Kontrollera_sjulingar_serie_1x2_urad()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()


        If antal_tvingat(102) > 0 Then
            Call Kontrollera_attlingar_serie_1x2_urad()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()


        If antal_tvingat(103) > 0 Then
            Call Kontrollera_niolingar_serie_1x2_urad()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()


        If antal_tvingat(104) > 0 Then
            Call Kontrollera_tiolingar_serie_1x2_urad()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()


        If antal_tvingat(105) > 0 Then
            Call Kontrollera_elvingar_serie_1x2_urad()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()


        If antal_tvingat(106) > 0 Then
            Call Kontrollera_tolvingar_serie_1x2_urad()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()


        If antal_tvingat(107) > 0 Then
            Call Kontrollera_trettlingar_serie_1x2_urad()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()

        If antal_tvingat(7) > 0 Then
            Call Kontrollera_antal_2tkn()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        ' The bar jumps from 10 straight to 35 here, so the whole series block above runs without
        ' any bar change.
        Form2.ProgressBar2.Value = 35
        My.Application.DoEvents()

        If antal_tvingat(8) > 0 Then
            Call Kontrollera_antal_3tkn()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        Form2.ProgressBar2.Value = 40

        If antal_tvingat(9) > 0 Then
            Call Kontrollera_antal_4tkn()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        Form2.ProgressBar2.Value = 45
        My.Application.DoEvents()

        If antal_tvingat(10) > 0 Then
            Call Kontrollera_antal_uppkomster()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        Form2.ProgressBar2.Value = 50
        My.Application.DoEvents()

        If antal_tvingat(11) > 0 Then
            Call Kontrollera_antal_kombinationer()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        Form2.ProgressBar2.Value = 55
        My.Application.DoEvents()

        If antal_tvingat(12) > 0 Then
            Call Kontrollera_antal_sekvenstyper()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        Form2.ProgressBar2.Value = 60
        My.Application.DoEvents()

        If antal_tvingat(13) > 0 Then
            Call Kontrollera_antal_sekvenser()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        Form2.ProgressBar2.Value = 65
        My.Application.DoEvents()

        If antal_tvingat(14) > 0 Then
            Call Kontrollera_antal_inverstyper()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        Form2.ProgressBar2.Value = 70
        My.Application.DoEvents()


        If antal_tvingat(15) > 0 Then
            Call Kontrollera_antal_inverser()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        Form2.ProgressBar2.Value = 75
        My.Application.DoEvents()


        If antal_tvingat(16) > 0 Then
            Call Kontrollera_antal_diffar()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        Form2.ProgressBar2.Value = 80

        If antal_tvingat(17) > 0 Then
            Call Kontrollera_antal_poangsumma()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        Form2.ProgressBar2.Value = 85
        My.Application.DoEvents()


        If antal_tvingat(18) > 0 Then
            Call Kontrollera_antal_diffsumma()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        Form2.ProgressBar2.Value = 90
        My.Application.DoEvents()


        If antal_tvingat(19) > 0 Then
            Call Kontrollera_antal_e_tecken()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        Form2.ProgressBar2.Value = 95
        My.Application.DoEvents()


        If antal_tvingat(20) > 0 Then
            Call Kontrollera_antal_e_tecken_foljd()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        ' The bar reaches 100 here, although filter 21 and filters 108 to 165 still follow; those
        ' run with the bar already full.
        Form2.ProgressBar2.Value = 100
        My.Application.DoEvents()

        If antal_tvingat(21) > 0 Then
            Call Kontrollera_antal_e_tecken_lucka()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()

        ' Filters 108 to 121 cover the stigande counts, from nollor up to trettlingar.
        If antal_tvingat(108) > 0 Then
            Call Kontrollera_antal_stigande_nollor()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()

        If antal_tvingat(109) > 0 Then
            Call Kontrollera_antal_stigande_singlar()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()

        If antal_tvingat(110) > 0 Then
            Call Kontrollera_antal_stigande_dubbletter()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()

        If antal_tvingat(111) > 0 Then
            Call Kontrollera_antal_stigande_tripplar()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()

        If antal_tvingat(112) > 0 Then
            Call Kontrollera_antal_stigande_fyrlingar()
        End If

        If avbryt = True Then
            Exit Sub
        End If
        My.Application.DoEvents()


        If antal_tvingat(113) > 0 Then
            Call Kontrollera_antal_stigande_femlingar()
        End If

        If avbryt = True Then
            Exit Sub
        End If
        My.Application.DoEvents()


        If antal_tvingat(114) > 0 Then
            Call Kontrollera_antal_stigande_sexlingar()
        End If

        If avbryt = True Then
            Exit Sub
        End If
        My.Application.DoEvents()


        If antal_tvingat(115) > 0 Then
            Call Kontrollera_antal_stigande_sjulingar()
        End If

        If avbryt = True Then
            Exit Sub
        End If
        My.Application.DoEvents()


        If antal_tvingat(116) > 0 Then
            Call Kontrollera_antal_stigande_attlingar()
        End If

        My.Application.DoEvents()


        If antal_tvingat(117) > 0 Then
            Call Kontrollera_antal_stigande_niolingar()
        End If

        If avbryt = True Then
            Exit Sub
        End If
        My.Application.DoEvents()


        If antal_tvingat(118) > 0 Then
            Call Kontrollera_antal_stigande_tiolingar()
        End If

        My.Application.DoEvents()


        If antal_tvingat(119) > 0 Then
            Call Kontrollera_antal_stigande_elvingar()

        End If
        My.Application.DoEvents()


        If antal_tvingat(120) > 0 Then
            Call Kontrollera_antal_stigande_tolvingar()

        End If
        My.Application.DoEvents()


        If antal_tvingat(121) > 0 Then
            Call Kontrollera_antal_stigande_trettlingar()
        End If

        My.Application.DoEvents()


        ' Filter 122 runs between the stigande group and the tabell series group.
        If antal_tvingat(122) > 0 Then
            Call Kontrollera_antal_e_sekvenstyper()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        ' Filters 123 to 135 are the tabell series variants and 136 to 148 the tabell_fat
        ' variants, each again running from singlar to trettlingar.
        If antal_tvingat(123) > 0 Then
            Call Kontrollera_singlar_serie_tabell()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()


        If antal_tvingat(124) > 0 Then
            Call Kontrollera_dubbletter_serie_tabell()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()

        If antal_tvingat(125) > 0 Then
            Call Kontrollera_tripplar_serie_tabell()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()


        If antal_tvingat(126) > 0 Then
            Call Kontrollera_fyrlingar_serie_tabell()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()


        If antal_tvingat(127) > 0 Then
            Call Kontrollera_femlingar_serie_tabell()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()


        If antal_tvingat(128) > 0 Then
            Call Kontrollera_sexlingar_serie_tabell()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()


        If antal_tvingat(129) > 0 Then
            Call Kontrollera_sjulingar_serie_tabell()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()


        If antal_tvingat(130) > 0 Then
            Call Kontrollera_attlingar_serie_tabell()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()


        If antal_tvingat(131) > 0 Then
            Call Kontrollera_niolingar_serie_tabell()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()


        If antal_tvingat(132) > 0 Then
            Call Kontrollera_tiolingar_serie_tabell()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()


        If antal_tvingat(133) > 0 Then
            Call Kontrollera_elvingar_serie_tabell()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()


        If antal_tvingat(134) > 0 Then
            Call Kontrollera_tolvingar_serie_tabell()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()


        If antal_tvingat(135) > 0 Then
            Call Kontrollera_trettlingar_serie_tabell()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()

        If antal_tvingat(136) > 0 Then
            Call Kontrollera_singlar_serie_tabell_fat()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()

        If antal_tvingat(137) > 0 Then
            Call Kontrollera_dubbletter_serie_tabell_fat()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()

        If antal_tvingat(138) > 0 Then
            Call Kontrollera_tripplar_serie_tabell_fat()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()

        If antal_tvingat(139) > 0 Then
            Call Kontrollera_fyrlingar_serie_tabell_fat()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()


        If antal_tvingat(140) > 0 Then
            Call Kontrollera_femlingar_serie_tabell_fat()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()


        If antal_tvingat(141) > 0 Then
            Call Kontrollera_sexlingar_serie_tabell_fat()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()


        If antal_tvingat(142) > 0 Then
            Call Kontrollera_sjulingar_serie_tabell_fat()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()


        If antal_tvingat(143) > 0 Then
            Call Kontrollera_attlingar_serie_tabell_fat()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()


        If antal_tvingat(144) > 0 Then
            Call Kontrollera_niolingar_serie_tabell_fat()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()


        If antal_tvingat(145) > 0 Then
            Call Kontrollera_tiolingar_serie_tabell_fat()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()

        If antal_tvingat(146) > 0 Then
            Call Kontrollera_elvingar_serie_tabell_fat()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()


        If antal_tvingat(147) > 0 Then
            Call Kontrollera_tolvingar_serie_tabell_fat()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()


        If antal_tvingat(148) > 0 Then
            Call Kontrollera_trettlingar_serie_tabell_fat()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        If antal_tvingat(149) > 0 Then
            Call Kontrollera_produkt()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()

        If antal_tvingat(150) > 0 Then
            Call Kontrollera_u_sekvenser()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()

        If antal_tvingat(151) > 0 Then
            Call Kontrollera_produkt_odds()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        My.Application.DoEvents()

        If antal_tvingat(152) > 0 Then
            Call Kontrollera_singlar_sdtf_tabell()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        If antal_tvingat(153) > 0 Then
            Call Kontrollera_dubbletter_sdtf_tabell()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        ' Filter 165 is the last call before the results are computed. Only indices named in this
        ' sub trigger a call. A slot that chooses any other index, such as 4 to 6 or 35 to 81, is
        ' counted in totalt_antal_utgangsfilter but runs nothing.
        If antal_tvingat(165) > 0 Then
            Call Kontrollera_odds_antal()
        End If

        If avbryt = True Then
            Exit Sub
        End If

        Dim stopptiden As Double

        ' Elapsed time of the whole filter chain, measured from starttiden.
        stopptiden = HiResTimer_GetElapsedTime() - starttiden

        My.Application.DoEvents()

        ' The remaining row count is shown on Form2; the Integer is turned into text by the
        ' assignment.
        Form2.Label29.Text = antalet_kombinationer_utgangsram

        ' Reaches 1 only when the chain got this far without a cancel, since it was reset to 0 at
        ' the start.
        testade_utgangsrader = testade_utgangsrader + 1

        Label6.Text = "Testade 100 %"

        Label6.BackColor = Color.LightGreen

        ' Forces the bar full using Maximum rather than a literal value.
        Form2.ProgressBar2.Value = Form2.ProgressBar2.Maximum


        ' Counters for the first, second and third sign character per match. ReDim with 13 gives
        ' indices 0 to 13, of which only 1 to 13 are used. Being new arrays on every run, they
        ' start at zero.
        Dim procent1(), procent2(), procent3() As Single


        ReDim procent1(13)
        ReDim procent2(13)
        ReDim procent3(13)


        ' The share calculation divides by the remaining row count, so it runs only when at least
        ' one row is left. With no rows left, usystem_tabell keeps its earlier values.
        If antalet_kombinationer_utgangsram > 0 Then

            For ux = 1 To antalet_kombinationer_utgangsram

                ' Each row is a string with one character per match, and position tx holds the
                ' sign for match tx. Only the characters "1", "2" and "3" are counted; any other
                ' character adds to no counter.
                For tx = 1 To spelobjekt

                    If Mid(filtreradenkelrad_usystem(ux), tx, 1) = "1" Then
                        procent1(tx) += 1
                    End If

                    ' The three tests are independent, and a character can equal only one of them,
                    ' so each position adds to at most one counter.
                    If Mid(filtreradenkelrad_usystem(ux), tx, 1) = "2" Then
                        procent2(tx) += 1
                    End If

                    If Mid(filtreradenkelrad_usystem(ux), tx, 1) = "3" Then
                        procent3(tx) += 1
                    End If

                Next

            Next


            ' Each match row of usystem_tabell is filled by the case that fits which of its three
            ' signs occur among the remaining rows. A match numbered above spelobjekt has all
            ' counts at zero, fits no case and keeps its old values.
            For z = 1 To 13
                If procent1(z) > 0 And procent2(z) > 0 And procent3(z) = 0 Then

                    ' Shares are truncated to two decimals as Int(10000 * count / rows) / 100.
                    ' Example: 37 of 120 rows gives 10000 * 37 / 120 = 3083.33, Int makes it 3083,
                    ' so the share is 30.83. The other present sign gets the rest, 69.17, so the
                    ' pair always totals exactly 100.
                    usystem_tabell(z, 1) = (Int(10000 * procent1(z) / antalet_kombinationer_utgangsram) / 100)

                    usystem_tabell(z, 2) = 100 - usystem_tabell(z, 1)

                    ' The absent sign is set to 0 explicitly, so nothing from an earlier run
                    ' remains in that column.
                    usystem_tabell(z, 3) = 0

                End If


                If procent1(z) > 0 And procent2(z) = 0 And procent3(z) > 0 Then

                    usystem_tabell(z, 1) = (Int(10000 * procent1(z) / antalet_kombinationer_utgangsram) / 100)

                    usystem_tabell(z, 2) = 0

                    usystem_tabell(z, 3) = 100 - usystem_tabell(z, 1)

                End If


                If procent1(z) = 0 And procent2(z) > 0 And procent3(z) > 0 Then

                    usystem_tabell(z, 1) = 0

                    usystem_tabell(z, 2) = (Int(10000 * procent2(z) / antalet_kombinationer_utgangsram) / 100)

                    usystem_tabell(z, 3) = 100 - usystem_tabell(z, 2)

                End If


                ' When only one sign survives for a match, it gets 100 directly, without any
                ' division.
                If procent1(z) > 0 And procent2(z) = 0 And procent3(z) = 0 Then

                    usystem_tabell(z, 1) = 100

                    usystem_tabell(z, 2) = 0

                    usystem_tabell(z, 3) = 0

                End If


                If procent1(z) = 0 And procent2(z) > 0 And procent3(z) = 0 Then

                    usystem_tabell(z, 1) = 0

                    usystem_tabell(z, 2) = 100

                    usystem_tabell(z, 3) = 0

                End If


                If procent1(z) = 0 And procent2(z) = 0 And procent3(z) > 0 Then

                    usystem_tabell(z, 1) = 0

                    usystem_tabell(z, 2) = 0

                    usystem_tabell(z, 3) = 100

                End If


                If procent1(z) > 0 And procent2(z) > 0 And procent3(z) > " " & 0 Then

                    ' With all three signs present, the first two shares are truncated
                    ' independently and the third takes the remainder, absorbing both truncation
                    ' losses. Example: 40, 35 and 45 of 120 give 33.33, 29.16 and 37.51, where the
                    ' exact third share is 37.5.
                    usystem_tabell(z, 1) = (Int(10000 * procent1(z) / antalet_kombinationer_utgangsram) / 100)

                    usystem_tabell(z, 2) = (Int(10000 * procent2(z) / antalet_kombinationer_utgangsram) / 100)

                    usystem_tabell(z, 3) = 100 - usystem_tabell(z, 1) - usystem_tabell(z, 2)

                End If

            Next

        End If


        ' Form90's heading shows the remaining row count, even when it is zero.
        Form90.Label1.Text = "Teckenutfall utgångsfilter. Hittade rader " & antalet_kombinationer_utgangsram


        ' Unlike usystem_tabell, the Form90 grid picks its case from grundram, the signs allowed
        ' per match in the base frame, not from the counts. Shares are whole percentages truncated
        ' with Int. A match with no allowed sign fits no case and keeps its cells.
        ' With no rows left, the grid keeps its earlier values, as usystem_tabell does.
        If antalet_kombinationer_utgangsram > 0 Then
        For zz = 1 To spelobjekt

            If grundram(zz, 1) = True And grundram(zz, 2) = True And grundram(zz, 3) = True Then


                ' Grid row zz - 1 holds match zz because grid rows are zero-based. Cells 2 to 4
                ' take the whole-percent shares and cells 6 to 8 the raw counts. Example: 37, 50
                ' and 33 of 120 rows give Int(30.83) = 30 and Int(41.67) = 41, and the third cell
                ' gets 100 - 30 - 41 = 29 rather than 27.5, since it absorbs both truncations.
                Form90.DataGridView1.Rows(zz - 1).Cells(2).Value = Int(100 * procent1(zz) / antalet_kombinationer_utgangsram)

                Form90.DataGridView1.Rows(zz - 1).Cells(3).Value = Int(100 * procent2(zz) / antalet_kombinationer_utgangsram)

                Form90.DataGridView1.Rows(zz - 1).Cells(4).Value = 100 - Int(100 * procent1(zz) / antalet_kombinationer_utgangsram) - Int(100 * procent2(zz) / antalet_kombinationer_utgangsram)

                Form90.DataGridView1.Rows(zz - 1).Cells(6).Value = procent1(zz)
                Form90.DataGridView1.Rows(zz - 1).Cells(7).Value = procent2(zz)
                Form90.DataGridView1.Rows(zz - 1).Cells(8).Value = procent3(zz)


            End If


            If grundram(zz, 1) = True And grundram(zz, 2) = True And grundram(zz, 3) = False Then

                Form90.DataGridView1.Rows(zz - 1).Cells(2).Value = Int(100 * procent1(zz) / antalet_kombinationer_utgangsram)

                ' The second share is the complement of the value just written to cell 2. Example:
                ' 37 of 120 gives 30 in cell 2 and 70 in cell 3.
                Form90.DataGridView1.Rows(zz - 1).Cells(3).Value = 100 - Form90.DataGridView1.Rows(zz - 1).Cells(2).Value

                ' Absent signs are written as the text "0", while computed shares are stored as
                ' numbers.
                Form90.DataGridView1.Rows(zz - 1).Cells(4).Value = "0"

                Form90.DataGridView1.Rows(zz - 1).Cells(6).Value = procent1(zz)
                Form90.DataGridView1.Rows(zz - 1).Cells(7).Value = procent2(zz)
                Form90.DataGridView1.Rows(zz - 1).Cells(8).Value = procent3(zz)


            End If


            If grundram(zz, 1) = True And grundram(zz, 2) = False And grundram(zz, 3) = True Then

                Form90.DataGridView1.Rows(zz - 1).Cells(2).Value = Int(100 * procent1(zz) / antalet_kombinationer_utgangsram)

                ' Here the complement goes to cell 4, and cell 3 is written "0" because the second
                ' sign is not allowed for this match.
                Form90.DataGridView1.Rows(zz - 1).Cells(4).Value = 100 - Form90.DataGridView1.Rows(zz - 1).Cells(2).Value

                Form90.DataGridView1.Rows(zz - 1).Cells(3).Value = "0"

                Form90.DataGridView1.Rows(zz - 1).Cells(6).Value = procent1(zz)
                Form90.DataGridView1.Rows(zz - 1).Cells(7).Value = procent2(zz)
                Form90.DataGridView1.Rows(zz - 1).Cells(8).Value = procent3(zz)

            End If

            If grundram(zz, 1) = False And grundram(zz, 2) = True And grundram(zz, 3) = True Then

                Form90.DataGridView1.Rows(zz - 1).Cells(3).Value = Int(100 * procent2(zz) / antalet_kombinationer_utgangsram)

                ' With the first sign not allowed, cell 4 is the complement of the second sign's
                ' whole-percent share in cell 3.
                Form90.DataGridView1.Rows(zz - 1).Cells(4).Value = 100 - Form90.DataGridView1.Rows(zz - 1).Cells(3).Value

                Form90.DataGridView1.Rows(zz - 1).Cells(2).Value = "0"

                Form90.DataGridView1.Rows(zz - 1).Cells(6).Value = procent1(zz)
                Form90.DataGridView1.Rows(zz - 1).Cells(7).Value = procent2(zz)
                Form90.DataGridView1.Rows(zz - 1).Cells(8).Value = procent3(zz)


            End If


            If grundram(zz, 1) = True And grundram(zz, 2) = False And grundram(zz, 3) = False Then

                ' With a single allowed sign, the share is computed from the count rather than
                ' fixed at 100 as in usystem_tabell.
                Form90.DataGridView1.Rows(zz - 1).Cells(2).Value = Int(100 * procent1(zz) / antalet_kombinationer_utgangsram)

                Form90.DataGridView1.Rows(zz - 1).Cells(3).Value = "0"
                Form90.DataGridView1.Rows(zz - 1).Cells(4).Value = "0"
                Form90.DataGridView1.Rows(zz - 1).Cells(6).Value = procent1(zz)
                Form90.DataGridView1.Rows(zz - 1).Cells(7).Value = procent2(zz)
                Form90.DataGridView1.Rows(zz - 1).Cells(8).Value = procent3(zz)

            End If

            If grundram(zz, 1) = False And grundram(zz, 2) = True And grundram(zz, 3) = False Then

                Form90.DataGridView1.Rows(zz - 1).Cells(3).Value = Int(100 * procent2(zz) / antalet_kombinationer_utgangsram)

                Form90.DataGridView1.Rows(zz - 1).Cells(4).Value = "0"

                Form90.DataGridView1.Rows(zz - 1).Cells(2).Value = "0"
                Form90.DataGridView1.Rows(zz - 1).Cells(6).Value = procent1(zz)
                Form90.DataGridView1.Rows(zz - 1).Cells(7).Value = procent2(zz)
                Form90.DataGridView1.Rows(zz - 1).Cells(8).Value = procent3(zz)

            End If

            If grundram(zz, 1) = False And grundram(zz, 2) = False And grundram(zz, 3) = True Then

                ' This is the only case in the grid that computes a share from procent3; the other
                ' cases derive the third column as a remainder or write "0".
                Form90.DataGridView1.Rows(zz - 1).Cells(4).Value = Int(100 * procent3(zz) / antalet_kombinationer_utgangsram)

                Form90.DataGridView1.Rows(zz - 1).Cells(3).Value = "0"
                Form90.DataGridView1.Rows(zz - 1).Cells(2).Value = "0"
                Form90.DataGridView1.Rows(zz - 1).Cells(6).Value = procent1(zz)
                Form90.DataGridView1.Rows(zz - 1).Cells(7).Value = procent2(zz)
                Form90.DataGridView1.Rows(zz - 1).Cells(8).Value = procent3(zz)

            End If

        Next
        End If

        ' Exit Sub stops normal flow from falling into the error handler below.
        Exit Sub

Errorhandler:
        ' Continues with the statement after the one that raised the error; nothing is reported or
        ' logged.
        Resume Next
    End Sub



End Class
