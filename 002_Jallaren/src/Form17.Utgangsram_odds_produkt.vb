Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies every active odds-count filter of kind 165 in turn. For each row it counts how many
    ''' picks have an odds value inside the filter's inclusive min–max range, then looks that count
    ''' up in the filter's allowed-count table. Surviving rows are packed to the front of
    ''' filtreradenkelrad_usystem, so each filter only scans what the previous one kept.
    ''' </summary>
    Sub Kontrollera_odds_antal()

        Dim e, i, rad As Single
        Dim testradantal, filtreraderader As Single

        ' aktivt_tvingatfilter(165, e) gives the filter number of the e-th active filter; that
        ' number indexes every per-filter array below.
        For e = 1 To antal_tvingat(165)

            filtreraderader = 0

            ' kontrollera k antal

            For rad = 1 To antalet_kombinationer_utgangsram

                ' The count is per row, so it restarts at zero before walking the picks of each
                ' row.
                testradantal = 0

                For i = 1 To spelobjekt

                    ' The filter's chosen odds source decides the table: "Startodds" reads TTT,
                    ' "Odds" reads Odds. Any other value adds nothing, so every row then counts
                    ' zero.
                    If valdramoddsantal(aktivt_tvingatfilter(165, e)) = "Startodds" Then

                        ' Sign characters "1", "2" and "3" map to columns 1, 2 and 3. A pick
                        ' counts only if the filter's system includes that sign for game i.
                        If Mid(filtreradenkelrad_usystem(rad), i, 1) = "1" And utgangssystem(aktivt_tvingatfilter(165, e), i, 1) = True Then
                            ' Both bounds are inclusive. With min 1.5 and max 2.5, odds of exactly
                            ' 2.5 still count.
                            If TTT(i, 1) >= CSng(e_min_odds_antal(aktivt_tvingatfilter(165, e))) And CSng(e_max_odds_antal(aktivt_tvingatfilter(165, e))) >= TTT(i, 1) Then testradantal = testradantal + 1
                        End If

                        If Mid(filtreradenkelrad_usystem(rad), i, 1) = "2" And utgangssystem(aktivt_tvingatfilter(165, e), i, 2) = True Then
                            If TTT(i, 2) >= CSng(e_min_odds_antal(aktivt_tvingatfilter(165, e))) And CSng(e_max_odds_antal(aktivt_tvingatfilter(165, e))) >= TTT(i, 2) Then testradantal = testradantal + 1
                        End If

                        If Mid(filtreradenkelrad_usystem(rad), i, 1) = "3" And utgangssystem(aktivt_tvingatfilter(165, e), i, 3) = True Then
                            If TTT(i, 3) >= CSng(e_min_odds_antal(aktivt_tvingatfilter(165, e))) And CSng(e_max_odds_antal(aktivt_tvingatfilter(165, e))) >= TTT(i, 3) Then testradantal = testradantal + 1
                        End If

                    End If

                    If valdramoddsantal(aktivt_tvingatfilter(165, e)) = "Odds" Then

                        If Mid(filtreradenkelrad_usystem(rad), i, 1) = "1" And utgangssystem(aktivt_tvingatfilter(165, e), i, 1) = True Then
                            If Odds(i, 1) >= CSng(e_min_odds_antal(aktivt_tvingatfilter(165, e))) And CSng(e_max_odds_antal(aktivt_tvingatfilter(165, e))) >= Odds(i, 1) Then testradantal = testradantal + 1
                        End If

                        If Mid(filtreradenkelrad_usystem(rad), i, 1) = "2" And utgangssystem(aktivt_tvingatfilter(165, e), i, 2) = True Then
                            If Odds(i, 2) >= CSng(e_min_odds_antal(aktivt_tvingatfilter(165, e))) And CSng(e_max_odds_antal(aktivt_tvingatfilter(165, e))) >= Odds(i, 2) Then testradantal = testradantal + 1
                        End If

                        If Mid(filtreradenkelrad_usystem(rad), i, 1) = "3" And utgangssystem(aktivt_tvingatfilter(165, e), i, 3) = True Then
                            If Odds(i, 3) >= CSng(e_min_odds_antal(aktivt_tvingatfilter(165, e))) And CSng(e_max_odds_antal(aktivt_tvingatfilter(165, e))) >= Odds(i, 3) Then testradantal = testradantal + 1
                        End If

                    End If


                Next

                ' The row is kept when the count's entry is True. For example, 3 in-range picks
                ' keep the row only if the table holds True at index 3.
                If e_odds_antal_ratt_utgangsram(aktivt_tvingatfilter(165, e), testradantal) = True Then

                    filtreraderader = filtreraderader + 1
                    ' Since filtreraderader never exceeds rad, this write only lands on a slot
                    ' that has already been read. That lets the array be compacted in place.
                    filtreradenkelrad_usystem(filtreraderader) = filtreradenkelrad_usystem(rad)

                End If

            Next

            ' Cancelling is checked only after a whole filter pass. Exiting here skips the grid
            ' row and leaves antalet_kombinationer_utgangsram at its old value.
            Application.DoEvents()
            If avbryt = True Then GoTo utgang

            testade_utgangsrader = testade_utgangsrader + 1
            ' Int(10000 * x) / 100 truncates to two decimals. For example, 1 of 3 filters gives
            ' Int(3333.33) / 100 = 33.33.
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"

            DataGridView2.Rows.Add()
            ' antalfilter tracks grid rows, so antalfilter - 1 addresses the row just added. This
            ' holds only while nothing else adds grid rows without bumping it.
            antalfilter = antalfilter + 1


            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = valdramoddsantal(aktivt_tvingatfilter(165, e)) & " antal"
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(165, e)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = filtreraderader
            ' Kept share is measured against this filter's input count, not the original total.
            ' For example, 250 kept of 1000 shows 25.
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * filtreraderader / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - filtreraderader
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - filtreraderader) / antalet_kombinationer_utgangsram) / 100
            ' This column compares against antalet_kombinationer_grundram_fast instead, so it
            ' shows the cumulative effect of all filters so far.
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (filtreraderader / antalet_kombinationer_grundram_fast)) / 100

            ' The next filter, of this or another kind, scans only the first filtreraderader
            ' entries.
            antalet_kombinationer_utgangsram = filtreraderader

        Next

        Application.DoEvents()

utgang:
    End Sub

    ''' <summary>
    ''' Applies every active sequence filter of kind 150. Each row is turned into a dash-separated
    ''' string of per-sign symbols, the occurrences of every entered sequence type in that string
    ''' are counted, and the total is checked against the filter's allowed-totals table. Kept rows
    ''' are compacted to the front of the array, as in the other filters.
    ''' </summary>
    Sub Kontrollera_u_sekvenser()

        Dim e As Single
        Dim i As Single = 0
        Dim sek As Single = 0
        Dim filtreraderutgång_usystem As Single
        Dim utgangsrad As String

        ' antori counts how many of a game's three signs the filter excludes. When all three are
        ' excluded, the unnumbered check appends "--" so the game still takes up a gap in the
        ' string.
        Dim antori As Byte
        Dim sekventalletfunnet As Byte

        For e = 1 To antal_tvingat(150)

            filtreraderutgång_usystem = 0

            For rad = 1 To antalet_kombinationer_utgangsram

                ' The string is rebuilt for each row. Games whose played sign is outside the
                ' filter's system add nothing, unless all three signs are excluded.
                utgangsrad = ""

                For i = 1 To spelobjekt
                    '-----------------------------------------------------------------ettor -----------
                    antori = 0
                    If utgangssystem(aktivt_tvingatfilter(150, e), i, 1) = True Then

                        If Mid(filtreradenkelrad_usystem(rad), i, 1) = "1" And utgangssystem(aktivt_tvingatfilter(150, e), i, 1) = True Then
                            ' Each allowed played sign adds "-" plus its symbol for this game. For
                            ' example, two games with symbols X and Y build "-X-Y", and the
                            ' trailing dash at the end makes it "-X-Y-".
                            utgangsrad = utgangsrad & "-" & e_tecken_sekvenstyper_vansterram(aktivt_tvingatfilter(150, e), 1, i)
                        End If

                    Else : antori = antori + 1
                    End If
                    '-----------------------------------------------------------------kryss-----------
                    If utgangssystem(aktivt_tvingatfilter(150, e), i, 2) = True Then

                        If Mid(filtreradenkelrad_usystem(rad), i, 1) = "2" And utgangssystem(aktivt_tvingatfilter(150, e), i, 2) = True Then
                            utgangsrad = utgangsrad & "-" & e_tecken_sekvenstyper_vansterram(aktivt_tvingatfilter(150, e), 2, i)
                        End If

                    Else : antori = antori + 1
                    End If
                    '-----------------------------------------------------------------tvåor -----------
                    If utgangssystem(aktivt_tvingatfilter(150, e), i, 3) = True Then

                        If Mid(filtreradenkelrad_usystem(rad), i, 1) = "3" And utgangssystem(aktivt_tvingatfilter(150, e), i, 3) = True Then
                            utgangsrad = utgangsrad & "-" & e_tecken_sekvenstyper_vansterram(aktivt_tvingatfilter(150, e), 3, i)
                        End If

                    Else : antori = antori + 1
                    End If
                    '---------------------------------------------------------------- sista kontroll

                    If antori = 3 Then utgangsrad = utgangsrad & "--"

                Next

                sekventalletfunnet = 0
                ' The closing dash lets a pattern that ends in "-" also match at the last game.
                utgangsrad = utgangsrad & "-"

                For sek = 1 To antal_inmatade_sekvenstypers(aktivt_tvingatfilter(150, e))

                    Dim sekventtyp As String = e_esekvensetyper_inmatade(aktivt_tvingatfilter(150, e), sek)
                    ' The total of all types' occurrences is kept in a Byte, so it must stay
                    ' within 0–255. Overlapping types are each counted separately.
                    Dim antalet_sekvenser As Byte = StrCount(utgangsrad, sekventtyp)

                    sekventalletfunnet = sekventalletfunnet + antalet_sekvenser
                Next

                ' The row is kept only when the table holds True at the summed occurrence count.
                If e_valda_sekvenstypersvarde_utgangsram(aktivt_tvingatfilter(150, e), sekventalletfunnet) = True Then

                    filtreraderutgång_usystem = filtreraderutgång_usystem + 1
                    filtreradenkelrad_usystem(filtreraderutgång_usystem) = filtreradenkelrad_usystem(rad)

                End If

                ' Unlike the odds-count filter, cancelling is checked after every row. It leaves
                ' the compacted prefix partly written and the row count unchanged.
                Application.DoEvents()
                If avbryt = True Then GoTo utgang
            Next

            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"

            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Sekvenstyper "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(150, e)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = filtreraderutgång_usystem
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * filtreraderutgång_usystem / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - filtreraderutgång_usystem
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - filtreraderutgång_usystem) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (filtreraderutgång_usystem / antalet_kombinationer_grundram_fast)) / 100

            antalet_kombinationer_utgangsram = filtreraderutgång_usystem

            Application.DoEvents()

        Next

utgang:
    End Sub

    ''' <summary>
    ''' Applies every active product filter of kind 151. For each row it multiplies the Odds values
    ''' of the picks whose sign is in the filter's system, and keeps the row when the product lies
    ''' strictly between the filter's min and max.
    ''' </summary>
    Sub Kontrollera_produkt_odds()

        Dim testprod As Single

        ' Resetting here means a cancel request made before this call is discarded.
        avbryt = False

        For e = 1 To antal_tvingat(151)

            Dim filtreraderutgång_usystem As Single = 0

            For rad = 1 To antalet_kombinationer_utgangsram

                ' A row with no picks inside the system keeps the product at 1, so it passes only
                ' if min < 1 < max.
                testprod = 1

                For i = 1 To spelobjekt

                    ' Each game contributes at most one factor, because a row holds a single sign
                    ' character per game.
                    If Mid(filtreradenkelrad_usystem(rad), i, 1) = "1" And utgangssystem(aktivt_tvingatfilter(151, e), i, 1) = True Then testprod = testprod * Odds(i, 1)

                    If Mid(filtreradenkelrad_usystem(rad), i, 1) = "2" And utgangssystem(aktivt_tvingatfilter(151, e), i, 2) = True Then testprod = testprod * Odds(i, 2)

                    If Mid(filtreradenkelrad_usystem(rad), i, 1) = "3" And utgangssystem(aktivt_tvingatfilter(151, e), i, 3) = True Then testprod = testprod * Odds(i, 3)

                Next

                ' Keeping the form responsive once per row lets avbryt be set from the UI during a
                ' long pass.
                Application.DoEvents()
                If avbryt = True Then GoTo utgang

                ' Om produkterna matchar så kopieras raden till filtrerade utrader och filtraderna in en rad upp i arrayen

                If produkt_min_filtrering_odds(aktivt_tvingatfilter(151, e)) < testprod And produkt_max_filtrering_odds(aktivt_tvingatfilter(151, e)) > testprod Then
                    ' Both bounds are exclusive. With odds 2.0 and 1.5 the product is 3.0, which
                    ' passes for min 2 and max 4 but fails for min 3.
                    filtreraderutgång_usystem = filtreraderutgång_usystem + 1
                    filtreradenkelrad_usystem(filtreraderutgång_usystem) = filtreradenkelrad_usystem(rad)
                End If


            Next

            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"

            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1

            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "E-Produkt odds "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(151, e)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = filtreraderutgång_usystem
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * filtreraderutgång_usystem / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - filtreraderutgång_usystem
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - filtreraderutgång_usystem) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (filtreraderutgång_usystem / antalet_kombinationer_grundram_fast)) / 100

            antalet_kombinationer_utgangsram = filtreraderutgång_usystem

            Application.DoEvents()

        Next

utgang:
    End Sub

    ''' <summary>
    ''' Works exactly like Kontrollera_produkt_odds, but multiplies TTT values, uses the kind 149
    ''' filters, and uses the produkt_min_filtrering / produkt_max_filtrering bounds.
    ''' </summary>
    Sub Kontrollera_produkt()

        Dim testprod As Single

        avbryt = False

        For e = 1 To antal_tvingat(149)

            Dim filtreraderutgång_usystem As Single = 0

            For rad = 1 To antalet_kombinationer_utgangsram

                testprod = 1

                For i = 1 To spelobjekt

                    ' As in the odds product, unselected signs leave testprod unchanged instead of
                    ' multiplying by zero.
                    If Mid(filtreradenkelrad_usystem(rad), i, 1) = "1" And utgangssystem(aktivt_tvingatfilter(149, e), i, 1) = True Then testprod = testprod * TTT(i, 1)

                    If Mid(filtreradenkelrad_usystem(rad), i, 1) = "2" And utgangssystem(aktivt_tvingatfilter(149, e), i, 2) = True Then testprod = testprod * TTT(i, 2)

                    If Mid(filtreradenkelrad_usystem(rad), i, 1) = "3" And utgangssystem(aktivt_tvingatfilter(149, e), i, 3) = True Then testprod = testprod * TTT(i, 3)

                Next

                Application.DoEvents()
                If avbryt = True Then GoTo utgang

                ' Om produkterna matchar så kopieras raden till filtrerade utrader och filtraderna in en rad upp i arrayen

                If produkt_min_filtrering(aktivt_tvingatfilter(149, e)) < testprod And produkt_max_filtrering(aktivt_tvingatfilter(149, e)) > testprod Then
                    filtreraderutgång_usystem = filtreraderutgång_usystem + 1
                    ' Kept rows overwrite earlier slots that have already been read, so the
                    ' survivors end up as the first filtreraderutgång_usystem entries.
                    filtreradenkelrad_usystem(filtreraderutgång_usystem) = filtreradenkelrad_usystem(rad)
                End If


            Next

            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"

            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1

            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "E-Produkt "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(149, e)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = filtreraderutgång_usystem
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * filtreraderutgång_usystem / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - filtreraderutgång_usystem
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - filtreraderutgång_usystem) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (filtreraderutgång_usystem / antalet_kombinationer_grundram_fast)) / 100

            ' Narrowing the working count here chains this filter's result into the next active
            ' filter and into the grid percentages it reports.
            antalet_kombinationer_utgangsram = filtreraderutgång_usystem

            Application.DoEvents()

        Next

utgang:
    End Sub

End Class
