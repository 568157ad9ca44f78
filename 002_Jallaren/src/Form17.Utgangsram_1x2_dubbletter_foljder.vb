Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies each active filter of kind 83 in turn. A row is kept when its number of runs of
    ''' exactly two equal signs is allowed for the filter's base system, counting only positions and
    ''' signs that base system marks. Survivors are moved to the front of filtreradenkelrad_usystem,
    ''' and antalet_kombinationer_utgangsram shrinks to their count, so each later filter sees only
    ''' rows passed by earlier ones.
    ''' </summary>
    Sub Kontrollera_dubbletter_serie_1x2()
        ' k counts survivors of the current filter and is also the next write slot. It rises at
        ' most once per rad, so it is always at most rad and the in-place copy never overwrites a
        ' row not yet read.
        Dim k As Single = 0

        Dim antal_dubletter_serie_1x2_u, antal_dubletter_serie_1x2_x, antal_dubletter_serie_1x2_t As String
        Dim antal_dubletter_serie_1x2, antal_dubletter_serie_1x2_f As Byte
        Dim fil As Integer
        ' fil picks the fil-th active kind-83 filter. aktivt_tvingatfilter(83, fil) gives its
        ' base-system index, used both in utgangssystem and in the allowed-count table.
        For fil = 1 To antal_tvingat(83)
            k = 0
            For rad = 1 To antalet_kombinationer_utgangsram
                ' Three strips, one per sign, each opening with a dash so that a run starting at
                ' position 1 still has a dash before it.
                antal_dubletter_serie_1x2_u = "-"
                antal_dubletter_serie_1x2_x = "-"
                antal_dubletter_serie_1x2_t = "-"
                antal_dubletter_serie_1x2 = 0
                antal_dubletter_serie_1x2_f = 0
                ' Each position appends exactly one character to every strip, so all three strips
                ' stay aligned with the row. A strip gets its sign digit where the base system
                ' marks that sign and the row holds it, and a dash everywhere else.
                For tecken = 1 To spelobjekt
                    antal_dubletter_serie_1x2_f = 0
                    ' utgangssystem is indexed by base system, position and sign column 1 to 3.
                    ' The row's character at this position is compared with the sign codes "1",
                    ' "2" and "3".
                    If utgangssystem(aktivt_tvingatfilter(83, fil), tecken, 1) And (Mid(filtreradenkelrad_usystem(rad), tecken, 1) = "1") Then
                        antal_dubletter_serie_1x2_u += "1"
                        antal_dubletter_serie_1x2_x += "-"
                        antal_dubletter_serie_1x2_t += "-"
                        antal_dubletter_serie_1x2_f = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(83, fil), tecken, 2) And (Mid(filtreradenkelrad_usystem(rad), tecken, 1) = "2") Then
                        antal_dubletter_serie_1x2_u += "-"
                        antal_dubletter_serie_1x2_x += "2"
                        antal_dubletter_serie_1x2_t += "-"
                        antal_dubletter_serie_1x2_f = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(83, fil), tecken, 3) And (Mid(filtreradenkelrad_usystem(rad), tecken, 1) = "3") Then
                        antal_dubletter_serie_1x2_u += "-"
                        antal_dubletter_serie_1x2_x += "-"
                        antal_dubletter_serie_1x2_t += "3"
                        antal_dubletter_serie_1x2_f = 1
                    End If
                    ' A position with no marked matching sign becomes a dash in all three strips
                    ' and so breaks a run of any sign.
                    If antal_dubletter_serie_1x2_f = 0 Then
                        antal_dubletter_serie_1x2_u += "-"
                        antal_dubletter_serie_1x2_x += "-"
                        antal_dubletter_serie_1x2_t += "-"
                    End If
                Next
                ' The closing dash bounds a run that ends at the last position. Example: five
                ' positions, row 11213, every sign marked. Strip 1 is -11-1--, strip 2 is ---2---
                ' and strip 3 is -----3-. Only strip 1 holds -11-.
                antal_dubletter_serie_1x2_u += "-"
                antal_dubletter_serie_1x2_x += "-"
                antal_dubletter_serie_1x2_t += "-"

                ' The dash-bounded patterns match a run of exactly two, not part of a longer run.
                ' The StrCount results for the three strips are summed into one Byte total.
                antal_dubletter_serie_1x2 += StrCount(antal_dubletter_serie_1x2_u, "-11-")
                antal_dubletter_serie_1x2 += StrCount(antal_dubletter_serie_1x2_x, "-22-")
                antal_dubletter_serie_1x2 += StrCount(antal_dubletter_serie_1x2_t, "-33-")

                ' The allowed-count table is indexed by base system and total. A true entry keeps
                ' the row.
                If antal_serie_1x2_dubbletter_utgangssystem(aktivt_tvingatfilter(83, fil), antal_dubletter_serie_1x2) Then
                    k += 1
                    ' Copies the passing row down to slot k. Entries past the final k stay in the
                    ' array but fall outside the new row count.
                    filtreradenkelrad_usystem(k) = filtreradenkelrad_usystem(rad)
                End If
            Next

            'Radavdrag
            testade_utgangsrader += 1
            ' Progress is filters tested over all filters, truncated to two decimals. For example,
            ' 3 of 8 gives Int(3750)/100 = 37.5.
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            'Visa resultat
            DataGridView2.Rows.Add()
            ' antalfilter must equal the grid's row count before the add, so that antalfilter - 1
            ' addresses the row just added.
            antalfilter += 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie dubbletter 1X2 "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(83, fil)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = k
            ' Percentages use the pre-filter count still held in antalet_kombinationer_utgangsram
            ' and are truncated, not rounded, to two decimals. For example, 37 kept of 120 gives
            ' Int(3083.33)/100 = 30.83.
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * k / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - k
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - k) / antalet_kombinationer_utgangsram) / 100
            ' Column 6 compares survivors with antalet_kombinationer_grundram_fast rather than
            ' with this filter's input, giving the cumulative share left after all filters so far.
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (k / antalet_kombinationer_grundram_fast)) / 100
            ' The count is cut only after all cells are filled, so columns 3 to 5 are based on the
            ' input size. From here on the next filter loops only over the k survivors.
            antalet_kombinationer_utgangsram = k
            ' Lets the form repaint and handle input between filters.
            My.Application.DoEvents()
        Next
    End Sub

    ''' <summary>
    ''' Same pipeline as the kind-83 filter, but for kind 82. It counts runs of exactly one marked
    ''' sign and checks the total against antal_serie_1x2_singlar_utgangssystem. It also checks
    ''' avbryt after every row.
    ''' </summary>
    Sub Kontrollera_singlar_serie_1x2()
        Dim k As Single = 0

        Dim antal_dubletter_serie_1x2_u, antal_dubletter_serie_1x2_x, antal_dubletter_serie_1x2_t As String
        Dim antal_dubletter_serie_1x2, antal_dubletter_serie_1x2_f As Byte
        Dim fil As Integer
        For fil = 1 To antal_tvingat(82)
            k = 0
            For rad = 1 To antalet_kombinationer_utgangsram
                antal_dubletter_serie_1x2_u = "-"
                antal_dubletter_serie_1x2_x = "-"
                antal_dubletter_serie_1x2_t = "-"
                antal_dubletter_serie_1x2 = 0
                For tecken = 1 To spelobjekt
                    ' The flag is cleared for every position, so a position with no marked
                    ' matching sign adds a dash to all three strips.
                    antal_dubletter_serie_1x2_f = 0
                    If utgangssystem(aktivt_tvingatfilter(82, fil), tecken, 1) And (Mid(filtreradenkelrad_usystem(rad), tecken, 1) = "1") Then
                        antal_dubletter_serie_1x2_u += "1"
                        antal_dubletter_serie_1x2_x += "-"
                        antal_dubletter_serie_1x2_t += "-"
                        antal_dubletter_serie_1x2_f = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(82, fil), tecken, 2) And (Mid(filtreradenkelrad_usystem(rad), tecken, 1) = "2") Then
                        antal_dubletter_serie_1x2_u += "-"
                        antal_dubletter_serie_1x2_x += "2"
                        antal_dubletter_serie_1x2_t += "-"
                        antal_dubletter_serie_1x2_f = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(82, fil), tecken, 3) And (Mid(filtreradenkelrad_usystem(rad), tecken, 1) = "3") Then
                        antal_dubletter_serie_1x2_u += "-"
                        antal_dubletter_serie_1x2_x += "-"
                        antal_dubletter_serie_1x2_t += "3"
                        antal_dubletter_serie_1x2_f = 1
                    End If
                    If antal_dubletter_serie_1x2_f = 0 Then
                        antal_dubletter_serie_1x2_u += "-"
                        antal_dubletter_serie_1x2_x += "-"
                        antal_dubletter_serie_1x2_t += "-"
                    End If
                Next
                antal_dubletter_serie_1x2_u += "-"
                antal_dubletter_serie_1x2_x += "-"
                antal_dubletter_serie_1x2_t += "-"

                ' -1- matches a lone sign with dashes on both sides. In the example row 11213 the
                ' strips -11-1--, ---2--- and -----3- each hold it once, giving a total of 3.
                antal_dubletter_serie_1x2 += StrCount(antal_dubletter_serie_1x2_u, "-1-")
                antal_dubletter_serie_1x2 += StrCount(antal_dubletter_serie_1x2_x, "-2-")
                antal_dubletter_serie_1x2 += StrCount(antal_dubletter_serie_1x2_t, "-3-")

                ' Pumping messages for every row lets a cancel set avbryt while the row loop is
                ' still running.
                My.Application.DoEvents()
                ' Leaving here adds no grid row and keeps antalet_kombinationer_utgangsram at its
                ' pre-filter value, while slots 1 to k already hold compacted rows.
                If avbryt = True Then Exit Sub
                If antal_serie_1x2_singlar_utgangssystem(aktivt_tvingatfilter(82, fil), antal_dubletter_serie_1x2) Then
                    k += 1
                    filtreradenkelrad_usystem(k) = filtreradenkelrad_usystem(rad)
                End If
            Next

            'Radavdrag
            testade_utgangsrader += 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            'Visa resultat
            DataGridView2.Rows.Add()
            antalfilter += 1
            ' Apart from the kind index, table and label, the progress, grid and count updates
            ' work the same as in the kind-83 filter.
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie singlar 1X2 "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(82, fil)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = k
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * k / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - k
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - k) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (k / antalet_kombinationer_grundram_fast)) / 100
            antalet_kombinationer_utgangsram = k
            My.Application.DoEvents()
        Next

    End Sub

    ''' <summary>
    ''' Kind 27 filter. It keeps rows whose longest run of consecutive positions holding 1, where
    ''' the base system also marks column 1, is allowed by antalfoljderettor_utgangssystem. Any
    ''' other position ends the run, including one that holds 1 but is unmarked in the base system.
    ''' </summary>
    Sub Kontrollera_antalutgangsfilter_foljderettor_aktiva()
        Dim k As Single = 0
        Dim antal_foljder As Byte
        Dim fil As Integer
        Dim antal As Byte
        Dim bolla As Byte
        For fil = 1 To antal_tvingat(27)
            k = 0
            For rad = 1 To antalet_kombinationer_utgangsram
                antal_foljder = 0
                antal = 0
                For tecken = 1 To spelobjekt
                    ' bolla flags whether this position extends the run and is reset for every
                    ' position.
                    bolla = 0
                    If utgangssystem(aktivt_tvingatfilter(27, fil), tecken, 1) And (Mid(filtreradenkelrad_usystem(rad), tecken, 1) = "1") Then
                        bolla = +1
                    End If
                    ' antal is the current run and antal_foljder the longest so far. For example,
                    ' row 11211 with column 1 marked everywhere gives runs of 2 and 2, so the
                    ' longest is 2.
                    If bolla = 1 Then
                        antal += 1
                        If antal > antal_foljder Then antal_foljder = antal
                    Else
                        antal = 0
                    End If
                    If antal > antal_foljder Then antal_foljder = antal
                Next
                ' A length of 0 occurs when no marked position holds 1, and it is looked up in the
                ' table like any other length.
                If antalfoljderettor_utgangssystem(aktivt_tvingatfilter(27, fil), antal_foljder) = True Then
                    k += 1
                    filtreradenkelrad_usystem(k) = filtreradenkelrad_usystem(rad)
                End If
            Next

            'Radavdrag
            testade_utgangsrader += 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            'Visa resultat
            DataGridView2.Rows.Add()
            antalfilter += 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Följder ettor "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(27, fil)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = k
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * k / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - k
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - k) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (k / antalet_kombinationer_grundram_fast)) / 100
            ' Later filters in this call and in other filter methods loop only over these k rows.
            antalet_kombinationer_utgangsram = k
            My.Application.DoEvents()
        Next
    End Sub

    ''' <summary>
    ''' Kind 28 version of the run filter. It follows sign code "2" in base-system column 2 and
    ''' checks the longest run against antalfoljderkryss_utgangssystem.
    ''' </summary>
    Sub Kontrollera_antalutgangsfilter_foljderkryss_aktiva()
        Dim k As Single = 0
        Dim antal_foljder As Byte, antal As Byte
        Dim bolla As Byte
        Dim fil As Integer
        For fil = 1 To antal_tvingat(28)
            k = 0
            For rad = 1 To antalet_kombinationer_utgangsram
                antal_foljder = 0
                antal = 0
                For tecken = 1 To spelobjekt
                    bolla = 0
                    If utgangssystem(aktivt_tvingatfilter(28, fil), tecken, 2) And (Mid(filtreradenkelrad_usystem(rad), tecken, 1) = "2") Then
                        bolla = +1
                    End If
                    If bolla = 1 Then
                        antal += 1
                        If antal > antal_foljder Then antal_foljder = antal
                    Else
                        antal = 0
                    End If
                Next
                If antal > antal_foljder Then antal_foljder = antal
                ' The longest run is looked up per base system; a true entry keeps and compacts
                ' the row.
                If antalfoljderkryss_utgangssystem(aktivt_tvingatfilter(28, fil), antal_foljder) = True Then
                    k += 1
                    filtreradenkelrad_usystem(k) = filtreradenkelrad_usystem(rad)
                End If
            Next

            'Radavdrag
            testade_utgangsrader += 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            'Visa resultat
            DataGridView2.Rows.Add()
            antalfilter += 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Följder kryss "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(28, fil)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = k
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * k / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - k
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - k) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (k / antalet_kombinationer_grundram_fast)) / 100
            antalet_kombinationer_utgangsram = k
            My.Application.DoEvents()
        Next
    End Sub

    ''' <summary>
    ''' Kind 29 version of the run filter. It follows sign code "3" in base-system column 3 and
    ''' checks the longest run against antalfoljdertvaor_utgangssystem.
    ''' </summary>
    Sub Kontrollera_antalutgangsfilter_foljdertvaor_aktiva()
        Dim k As Single = 0
        Dim antal_foljder As Byte, antal As Byte
        Dim bolla As Byte
        Dim fil As Integer
        For fil = 1 To antal_tvingat(29)
            k = 0
            For rad = 1 To antalet_kombinationer_utgangsram
                antal_foljder = 0
                antal = 0
                For tecken = 1 To spelobjekt
                    bolla = 0
                    If utgangssystem(aktivt_tvingatfilter(29, fil), tecken, 3) And (Mid(filtreradenkelrad_usystem(rad), tecken, 1) = "3") Then
                        bolla = +1
                    End If
                    If bolla = 1 Then
                        antal += 1
                        If antal > antal_foljder Then antal_foljder = antal
                    Else
                        antal = 0
                    End If
                Next
                If antal > antal_foljder Then antal_foljder = antal
                ' A row with no marked 3 at all is tested with length 0.
                If antalfoljdertvaor_utgangssystem(aktivt_tvingatfilter(29, fil), antal_foljder) = True Then
                    k += 1
                    filtreradenkelrad_usystem(k) = filtreradenkelrad_usystem(rad)
                End If
            Next

            'Radavdrag
            testade_utgangsrader += 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            'Visa resultat
            DataGridView2.Rows.Add()
            antalfilter += 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Följder tvåor "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(29, fil)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = k
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * k / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - k
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - k) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (k / antalet_kombinationer_grundram_fast)) / 100
            antalet_kombinationer_utgangsram = k
            My.Application.DoEvents()
        Next
    End Sub

    ''' <summary>
    ''' Kind 30 filter. It tracks the longest run of each of the three signs in one pass and keeps
    ''' the row if antalfoljderekt_utgangssystem allows any of the three longest lengths.
    ''' </summary>
    Sub Kontrollera_antalutgangsfilter_foljderekt_aktiva()
        Dim k As Single = 0
        Dim antalerad As Byte, antalertvaa As Byte, antalertre As Byte, maxantalerad As Byte, maxantalertvaa As Byte, maxantalertre As Byte
        Dim fil As Integer
        For fil = 1 To antal_tvingat(30)
            k = 0
            For rad = 1 To antalet_kombinationer_utgangsram
                antalerad = 0
                antalertvaa = 0
                antalertre = 0
                maxantalerad = 0
                maxantalertvaa = 0
                maxantalertre = 0
                ' A marked match for one sign extends that sign's run, updates all three maxima,
                ' then resets the other two runs. So a run of one sign ends where another marked
                ' sign appears. Row 11213 with everything marked gives maxima 2, 1 and 1.
                For tecken = 1 To spelobjekt
                    If utgangssystem(aktivt_tvingatfilter(30, fil), tecken, 1) And (Mid(filtreradenkelrad_usystem(rad), tecken, 1) = "1") Then
                        antalerad += 1
                        If antalerad > maxantalerad Then maxantalerad = antalerad
                        If antalertvaa > maxantalertvaa Then maxantalertvaa = antalertvaa
                        If antalertre > maxantalertre Then maxantalertre = antalertre
                        antalertvaa = 0
                        antalertre = 0
                    End If
                    If utgangssystem(aktivt_tvingatfilter(30, fil), tecken, 2) And (Mid(filtreradenkelrad_usystem(rad), tecken, 1) = "2") Then
                        antalertvaa += 1
                        If antalerad > maxantalerad Then maxantalerad = antalerad
                        If antalertvaa > maxantalertvaa Then maxantalertvaa = antalertvaa
                        If antalertre > maxantalertre Then maxantalertre = antalertre
                        antalerad = 0
                        antalertre = 0
                    End If
                    If utgangssystem(aktivt_tvingatfilter(30, fil), tecken, 3) And (Mid(filtreradenkelrad_usystem(rad), tecken, 1) = "3") Then
                        antalertre += 1
                        If antalerad > maxantalerad Then maxantalerad = antalerad
                        If antalertvaa > maxantalertvaa Then maxantalertvaa = antalertvaa
                        If antalertre > maxantalertre Then maxantalertre = antalertre
                        antalerad = 0
                        antalertvaa = 0
                    End If
                    ' Positions where the row's sign is not marked in the base system save all
                    ' three maxima and reset all three runs.
                    If Not (utgangssystem(aktivt_tvingatfilter(30, fil), tecken, 1) And Mid(filtreradenkelrad_usystem(rad), tecken, 1) = "1") And Not (utgangssystem(aktivt_tvingatfilter(30, fil), tecken, 2) And Mid(filtreradenkelrad_usystem(rad), tecken, 1) = "2") And Not (utgangssystem(aktivt_tvingatfilter(30, fil), tecken, 3) And Mid(filtreradenkelrad_usystem(rad), tecken, 1) = "3") Then
                        If antalerad > maxantalerad Then maxantalerad = antalerad
                        If antalertvaa > maxantalertvaa Then maxantalertvaa = antalertvaa
                        If antalertre > maxantalertre Then maxantalertre = antalertre
                        antalerad = 0
                        antalertvaa = 0
                        antalertre = 0
                    End If
                Next
                ' This final update catches runs that reach the last position, since no later
                ' position would save them.
                If antalerad > maxantalerad Then maxantalerad = antalerad
                If antalertvaa > maxantalertvaa Then maxantalertvaa = antalertvaa
                If antalertre > maxantalertre Then maxantalertre = antalertre

                ' The same table serves all three signs. With maxima 2, 1 and 1, the row passes if
                ' the entry for 2 or the entry for 1 is true.
                If (antalfoljderekt_utgangssystem(aktivt_tvingatfilter(30, fil), maxantalerad) = True) Or (antalfoljderekt_utgangssystem(aktivt_tvingatfilter(30, fil), maxantalertvaa) = True) Or (antalfoljderekt_utgangssystem(aktivt_tvingatfilter(30, fil), maxantalertre) = True) Then
                    k += 1
                    filtreradenkelrad_usystem(k) = filtreradenkelrad_usystem(rad)
                End If
            Next

            'Radavdrag
            testade_utgangsrader += 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            'Visa resultat
            DataGridView2.Rows.Add()
            antalfilter += 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Följder 1/X/2 "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(30, fil)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = k
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * k / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - k
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - k) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (k / antalet_kombinationer_grundram_fast)) / 100
            ' The shrunken count becomes the input size for the next kind-30 filter and for any
            ' filter run afterwards.
            antalet_kombinationer_utgangsram = k
            My.Application.DoEvents()

        Next
    End Sub

    ''' <summary>
    ''' Kind 26 filter. For each sign it counts the marked positions holding that sign, and keeps
    ''' the row when antalutips_utgangssystem_ekt allows any one of the three counts.
    ''' </summary>
    Sub Kontrollera_antalutgangsfilter_ekt_aktiva()
        Dim k As Single = 0
        Dim antalerad As Byte, antalertvaa As Byte, antalertre As Byte
        Dim fil As Integer
        For fil = 1 To antal_tvingat(26)
            k = 0
            For rad = 1 To antalet_kombinationer_utgangsram
                antalerad = 0
                antalertvaa = 0
                antalertre = 0
                ' Counts are taken over the whole row, not over runs. Row 11213 with everything
                ' marked gives 3 ones, 1 two and 1 three.
                For tecken = 1 To spelobjekt
                    If utgangssystem(aktivt_tvingatfilter(26, fil), tecken, 1) And (Mid(filtreradenkelrad_usystem(rad), tecken, 1) = "1") Then antalerad += 1
                    If utgangssystem(aktivt_tvingatfilter(26, fil), tecken, 2) And (Mid(filtreradenkelrad_usystem(rad), tecken, 1) = "2") Then antalertvaa += 1
                    If utgangssystem(aktivt_tvingatfilter(26, fil), tecken, 3) And (Mid(filtreradenkelrad_usystem(rad), tecken, 1) = "3") Then antalertre += 1
                Next
                ' A row passes if any single sign's count is allowed; the three counts do not all
                ' have to pass.
                If (antalutips_utgangssystem_ekt(aktivt_tvingatfilter(26, fil), antalerad) = True) Or (antalutips_utgangssystem_ekt(aktivt_tvingatfilter(26, fil), antalertvaa) = True) Or (antalutips_utgangssystem_ekt(aktivt_tvingatfilter(26, fil), antalertre) = True) Then
                    k += 1
                    filtreradenkelrad_usystem(k) = filtreradenkelrad_usystem(rad)
                End If
            Next

            'Radavdrag
            testade_utgangsrader += 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            'Visa resultat
            DataGridView2.Rows.Add()
            antalfilter += 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-tecken 1/X/2 "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(26, fil)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = k
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * k / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - k
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - k) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (k / antalet_kombinationer_grundram_fast)) / 100
            ' After the count is cut, the next active kind-26 filter tests only the rows this one
            ' kept.
            antalet_kombinationer_utgangsram = k
            My.Application.DoEvents()
        Next
    End Sub

End Class
