Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies every active filter group of type 25 to the candidate rows, one group after another,
    ''' each group narrowing the survivors of the previous one. A row is kept when the number of its
    ''' twos that fall on positions marked in the filter is accepted by the
    ''' antalutips_utgangssystem_tvaor table for that filter.
    ''' </summary>
    Sub Kontrollera_antalutgangsfilter_tvaor_aktiva()

        ' Count of matching positions for one candidate row, reset for each row.
        Dim antalutips As Byte
        ' Number of rows kept so far in the current group; it is also the write index used to
        ' compact the kept rows to the front of the array.
        Dim testantal As Single = 0

        ' aktivt_tvingatfilter(25, gruppnr) maps the group number to the filter number used in
        ' every lookup below; when antal_tvingat(25) is zero, the loop does nothing.
        For gruppnr = 1 To antal_tvingat(25)
            testantal = 0
            ' Only the first antalet_kombinationer_utgangsram entries are live; earlier filters
            ' have already compacted their survivors into that prefix, and when the count is zero
            ' no row is examined.
            For tf = 1 To antalet_kombinationer_utgangsram

                antalutips = 0
                ' Mid$ picks the character at position rad of the row string; "1", "2" and "3" are
                ' the three signs, so the string needs at least spelobjekt characters.
                For rad = 1 To spelobjekt
                    ' utgangssystem(filter, position, sign) says whether the filter marks that
                    ' sign at that position; only positions marked for sign 3 where the row also
                    ' holds "3" are counted.
                    If utgangssystem(aktivt_tvingatfilter(25, gruppnr), rad, 3) And Mid$(filtreradenkelrad_usystem(tf), rad, 1) = "3" Then
                        antalutips = antalutips + 1
                    End If
                Next
                ' The table is indexed by the count itself, so it must have an entry for every
                ' count from 0 up to spelobjekt.
                If antalutips_utgangssystem_tvaor(aktivt_tvingatfilter(25, gruppnr), antalutips) = True Then
                    testantal = testantal + 1
                    ' In-place compaction: testantal never exceeds tf, so a kept row is only
                    ' written over a slot that has already been read. For example, if rows 1 and 3
                    ' of 3 pass, row 3 moves to slot 2.
                    filtreradenkelrad_usystem(testantal) = filtreradenkelrad_usystem(tf)
                End If
            Next tf

            ' The new grid row's index must equal antalfilter after the increment minus one, so
            ' antalfilter has to match the grid's row count on entry.
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            ' The trailing space in the label text is part of the displayed value.
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-tecken tvåor " 'nr. 25
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(25, gruppnr)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = testantal
            ' Int(10000 * x) / 100 truncates to two decimals; for example, 37 kept of 120 gives
            ' Int(3083.33) = 3083, which shows as 30.83.
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * testantal / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - testantal
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - testantal) / antalet_kombinationer_utgangsram) / 100
            ' The denominator is the fixed base total, which is not changed here, so this cell
            ' shows cumulative survival; for example, 500 of 20000 gives 2.5.
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (testantal / antalet_kombinationer_grundram_fast)) / 100
            ' Must come after the percentage cells, which still need the count from before this
            ' filter; the next group and the next method then see only the survivors.
            antalet_kombinationer_utgangsram = testantal
            testade_utgangsrader = testade_utgangsrader + 1
            ' Counts groups rather than rows: 3 groups tested out of 8 gives 37.5 %.
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            ' Pumps the message queue so the grid and label repaint during the long loop.
            My.Application.DoEvents()

        Next gruppnr

    End Sub

    ''' <summary>
    ''' Same narrowing as the twos check, but for filter type 24, counting draws ("2" in the row
    ''' string, sign column 2) against the antalutips_utgangssystem_kryss table.
    ''' </summary>
    Sub Kontrollera_antalutgangsfilter_kryss_aktiva()

        Dim antalutips As Byte
        Dim testantal As Single = 0

        For gruppnr = 1 To antal_tvingat(24)
            testantal = 0
            For tf = 1 To antalet_kombinationer_utgangsram

                antalutips = 0
                For rad = 1 To spelobjekt
                    ' A position counts only when the filter marks the draw there and the row
                    ' holds "2".
                    If utgangssystem(aktivt_tvingatfilter(24, gruppnr), rad, 2) And Mid$(filtreradenkelrad_usystem(tf), rad, 1) = "2" Then
                        antalutips = antalutips + 1
                    End If
                Next
                ' A row that fails is left out of the compacted prefix; its slot may be
                ' overwritten by a later survivor or simply left beyond the new count.
                If antalutips_utgangssystem_kryss(aktivt_tvingatfilter(24, gruppnr), antalutips) = True Then
                    testantal = testantal + 1
                    filtreradenkelrad_usystem(testantal) = filtreradenkelrad_usystem(tf)
                End If
            Next tf

            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-tecken kryss " 'nr. 24
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(24, gruppnr)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = testantal
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * testantal / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - testantal
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - testantal) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (testantal / antalet_kombinationer_grundram_fast)) / 100
            ' From here on the pool is the survivors of this group, so a later group can only
            ' narrow it further.
            antalet_kombinationer_utgangsram = testantal
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            My.Application.DoEvents()

        Next gruppnr

    End Sub

    ''' <summary>
    ''' Same narrowing for filter type 23, counting ones ("1", sign column 1) against the
    ''' antalutips_utgangssystem_ettor table.
    ''' </summary>
    Sub Kontrollera_antalutgangsfilter_ettor_aktiva()

        Dim antalutips As Byte
        Dim testantal As Single = 0

        For gruppnr = 1 To antal_tvingat(23)
            testantal = 0
            For tf = 1 To antalet_kombinationer_utgangsram

                antalutips = 0
                For rad = 1 To spelobjekt
                    ' Matching positions are those where the filter marks sign 1 and the row holds
                    ' "1".
                    If utgangssystem(aktivt_tvingatfilter(23, gruppnr), rad, 1) And Mid$(filtreradenkelrad_usystem(tf), rad, 1) = "1" Then
                        antalutips = antalutips + 1
                    End If
                Next
                If antalutips_utgangssystem_ettor(aktivt_tvingatfilter(23, gruppnr), antalutips) = True Then
                    testantal = testantal + 1
                    filtreradenkelrad_usystem(testantal) = filtreradenkelrad_usystem(tf)
                End If
            Next tf

            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-tecken ettor " 'nr. 23
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(23, gruppnr)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = testantal
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * testantal / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - testantal
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - testantal) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (testantal / antalet_kombinationer_grundram_fast)) / 100
            antalet_kombinationer_utgangsram = testantal
            ' Here DoEvents runs before the progress label is set, so the new percentage shows at
            ' the next repaint rather than immediately.
            My.Application.DoEvents()
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
        Next gruppnr

    End Sub

    ''' <summary>
    ''' Filter type 21: for each row, finds the longest run of consecutive positions whose sign
    ''' passes a per-sign, per-position test that fails a table lookup, then asks
    ''' e_tecken_lucka_ratt_utgangsram whether that longest run length is allowed.
    ''' </summary>
    Sub Kontrollera_antal_e_tecken_lucka()

        Dim antalutips As Byte
        Dim testantal As Single = 0
        Dim antal_e_tecken As Byte
        Dim utantal_e_tecken As Byte
        Dim lucka As Single

        For gruppnr = 1 To antal_tvingat(21)
            testantal = 0
            For tf = 1 To antalet_kombinationer_utgangsram

                antalutips = 0
                ' Length of the current run of hit positions; it resets on every miss.
                utantal_e_tecken = 0
                For rad = 1 To spelobjekt
                    antal_e_tecken = 0
                    ' A sign only takes part when the filter marks it, the row holds it, and
                    ' grundram allows it at that position.
                    If utgangssystem(aktivt_tvingatfilter(21, gruppnr), rad, 1) And Mid$(filtreradenkelrad_usystem(tf), rad, 1) = "1" And grundram(rad, 1) = True Then
                        ' Val turns the stored code for this sign and position into the table
                        ' index; a position becomes a hit when the lookup is False, the reverse of
                        ' the run check in Kontrollera_antal_e_tecken_foljd.
                        If e_tecken_lucka_tabell_utgangsram(aktivt_tvingatfilter(21, gruppnr), Val(e_tecken_lucka_utgangsram(aktivt_tvingatfilter(21, gruppnr), 1, rad))) = False Then antal_e_tecken = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(21, gruppnr), rad, 2) And Mid$(filtreradenkelrad_usystem(tf), rad, 1) = "2" And grundram(rad, 2) = True Then
                        If e_tecken_lucka_tabell_utgangsram(aktivt_tvingatfilter(21, gruppnr), Val(e_tecken_lucka_utgangsram(aktivt_tvingatfilter(21, gruppnr), 2, rad))) = False Then antal_e_tecken = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(21, gruppnr), rad, 3) And Mid$(filtreradenkelrad_usystem(tf), rad, 1) = "3" And grundram(rad, 3) = True Then
                        If e_tecken_lucka_tabell_utgangsram(aktivt_tvingatfilter(21, gruppnr), Val(e_tecken_lucka_utgangsram(aktivt_tvingatfilter(21, gruppnr), 3, rad))) = False Then antal_e_tecken = 1
                    End If
                    ' At most one of the three sign tests can match a position, because the row
                    ' holds one character there, so a position adds at most 1 to the run.
                    If antal_e_tecken = 1 Then
                        utantal_e_tecken = utantal_e_tecken + 1
                        lucka = lucka + 1
                        If utantal_e_tecken > antalutips Then
                            antalutips = utantal_e_tecken
                        End If

                    Else
                        ' A miss ends the current run, while antalutips keeps the longest run seen
                        ' so far. For a hit pattern of hit, hit, miss, hit, hit, hit, the runs are
                        ' 2 and then 3, so antalutips ends at 3.
                        utantal_e_tecken = 0
                    End If
                    If utantal_e_tecken > antalutips Then
                        antalutips = utantal_e_tecken
                    End If
                Next rad
                ' The table is indexed by the longest run length, from 0 (no hits) up to
                ' spelobjekt.
                If e_tecken_lucka_ratt_utgangsram(aktivt_tvingatfilter(21, gruppnr), antalutips) = True Then
                    testantal = testantal + 1
                    filtreradenkelrad_usystem(testantal) = filtreradenkelrad_usystem(tf)
                End If
            Next tf
            ' Here the progress counter and label are updated before the grid row is written,
            ' while the count methods above do it afterwards; both orders leave the same final
            ' state.
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"

            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-tecken i lucka" 'nr. 21
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(21, gruppnr)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = testantal
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * testantal / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - testantal
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - testantal) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (testantal / antalet_kombinationer_grundram_fast)) / 100
            antalet_kombinationer_utgangsram = testantal
            My.Application.DoEvents()
        Next gruppnr

    End Sub

    ''' <summary>
    ''' Filter type 20: the same longest-run measure as the gap check, but a position counts as a
    ''' hit when the e_tecken_foljd_tabell_utgangsram lookup is True, and the allowed run lengths
    ''' come from e_tecken_foljd_ratt_utgangsram.
    ''' </summary>
    Sub Kontrollera_antal_e_tecken_foljd()

        Dim antalutips As Byte
        Dim testantal As Single = 0
        Dim antal_e_tecken As Byte
        Dim utantal_e_tecken As Byte
        Dim lucka As Single

        For gruppnr = 1 To antal_tvingat(20)
            testantal = 0
            For tf = 1 To antalet_kombinationer_utgangsram

                antalutips = 0
                utantal_e_tecken = 0
                For rad = 1 To spelobjekt
                    antal_e_tecken = 0

                    ' A position qualifies only when the filter marks the sign, the row holds it,
                    ' and grundram permits it.
                    If utgangssystem(aktivt_tvingatfilter(20, gruppnr), rad, 1) And Mid$(filtreradenkelrad_usystem(tf), rad, 1) = "1" And grundram(rad, 1) = True Then
                        ' Val converts the stored code for this sign and position before it is
                        ' used as the index into the run table.
                        If e_tecken_foljd_tabell_utgangsram(aktivt_tvingatfilter(20, gruppnr), Val(e_tecken_foljd_utgangsram(aktivt_tvingatfilter(20, gruppnr), 1, rad))) = True Then antal_e_tecken = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(20, gruppnr), rad, 2) And Mid$(filtreradenkelrad_usystem(tf), rad, 1) = "2" And grundram(rad, 2) = True Then
                        If e_tecken_foljd_tabell_utgangsram(aktivt_tvingatfilter(20, gruppnr), Val(e_tecken_foljd_utgangsram(aktivt_tvingatfilter(20, gruppnr), 2, rad))) = True Then antal_e_tecken = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(20, gruppnr), rad, 3) And Mid$(filtreradenkelrad_usystem(tf), rad, 1) = "3" And grundram(rad, 3) = True Then
                        If e_tecken_foljd_tabell_utgangsram(aktivt_tvingatfilter(20, gruppnr), Val(e_tecken_foljd_utgangsram(aktivt_tvingatfilter(20, gruppnr), 3, rad))) = True Then antal_e_tecken = 1
                    End If
                    ' Extends the run on a hit and raises the maximum at once, so antalutips is
                    ' always the longest run so far.
                    If antal_e_tecken = 1 Then
                        utantal_e_tecken = utantal_e_tecken + 1
                        lucka = lucka + 1
                        If utantal_e_tecken > antalutips Then antalutips = utantal_e_tecken
                    Else
                        utantal_e_tecken = 0
                    End If
                Next rad
                ' Repeats the maximum check after the last position; a run that reaches the end
                ' has already been counted inside the loop, so this never lowers the result.
                If utantal_e_tecken > antalutips Then antalutips = utantal_e_tecken
                If e_tecken_foljd_ratt_utgangsram(aktivt_tvingatfilter(20, gruppnr), antalutips) = True Then
                    testantal = testantal + 1
                    filtreradenkelrad_usystem(testantal) = filtreradenkelrad_usystem(tf)
                End If
            Next tf
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"

            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-tecken i följd" 'nr. 20
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(20, gruppnr)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = testantal
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * testantal / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - testantal
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - testantal) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (testantal / antalet_kombinationer_grundram_fast)) / 100
            antalet_kombinationer_utgangsram = testantal
            My.Application.DoEvents()
        Next gruppnr

    End Sub


    ''' <summary>
    ''' Filter type 19: counts, without regard to adjacency, the positions whose sign is marked,
    ''' held by the row, allowed by grundram and accepted by e_tecken_tabell_utgangsram, then keeps
    ''' the row if e_tecken_ratt_utgangsram accepts that total.
    ''' </summary>
    Sub Kontrollera_antal_e_tecken()

        Dim antalutips As Byte
        Dim testantal As Single = 0

        For gruppnr = 1 To antal_tvingat(19)
            testantal = 0
            For tf = 1 To antalet_kombinationer_utgangsram

                antalutips = 0
                For rad = 1 To spelobjekt

                    ' Each sign is checked separately, but only the sign the row actually holds at
                    ' rad can match, so a position adds at most 1.
                    If utgangssystem(aktivt_tvingatfilter(19, gruppnr), rad, 1) And Mid$(filtreradenkelrad_usystem(tf), rad, 1) = "1" And grundram(rad, 1) = True Then
                        ' Unlike the run checks, the stored code from e_tecken_utgangsram is used
                        ' directly as the index, with no Val conversion.
                        If e_tecken_tabell_utgangsram(aktivt_tvingatfilter(19, gruppnr), e_tecken_utgangsram(aktivt_tvingatfilter(19, gruppnr), 1, rad)) = True Then
                            antalutips = antalutips + 1
                        End If
                    End If
                    If utgangssystem(aktivt_tvingatfilter(19, gruppnr), rad, 2) And Mid$(filtreradenkelrad_usystem(tf), rad, 1) = "2" And grundram(rad, 2) = True Then
                        If e_tecken_tabell_utgangsram(aktivt_tvingatfilter(19, gruppnr), e_tecken_utgangsram(aktivt_tvingatfilter(19, gruppnr), 2, rad)) = True Then
                            antalutips = antalutips + 1
                        End If
                    End If
                    If utgangssystem(aktivt_tvingatfilter(19, gruppnr), rad, 3) And Mid$(filtreradenkelrad_usystem(tf), rad, 1) = "3" And grundram(rad, 3) = True Then
                        If e_tecken_tabell_utgangsram(aktivt_tvingatfilter(19, gruppnr), e_tecken_utgangsram(aktivt_tvingatfilter(19, gruppnr), 3, rad)) = True Then
                            antalutips = antalutips + 1
                        End If
                    End If
                Next rad
                ' The total here ranges from 0 to spelobjekt, and the acceptance table must cover
                ' that whole range.
                If e_tecken_ratt_utgangsram(aktivt_tvingatfilter(19, gruppnr), antalutips) = True Then
                    testantal = testantal + 1
                    filtreradenkelrad_usystem(testantal) = filtreradenkelrad_usystem(tf)
                End If
            Next tf
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"

            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-tecken " 'nr. 19
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(19, gruppnr)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = testantal
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * testantal / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - testantal
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - testantal) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (testantal / antalet_kombinationer_grundram_fast)) / 100
            antalet_kombinationer_utgangsram = testantal
            My.Application.DoEvents()
        Next gruppnr

    End Sub

    ''' <summary>
    ''' Filter type 18: for each row, sums diff_ram1 values and diff_ram2 values over the positions
    ''' where the filter marks the row's sign, then keeps the row when the difference of the two
    ''' sums lies in the filter's inclusive min/max range. An error handler sends any runtime error
    ''' to Resume Next, so a failing statement is skipped and the loop carries on.
    ''' </summary>
    Sub Kontrollera_antal_diffsumma()

        'laddar Difftabell

        On Error GoTo Hoppa
        ' The two sums are reset per row; only their difference is tested.
        Dim difftarget1 As Single
        Dim difftarget2 As Single
        Dim antaldiffsumma As Single

        ' Same group loop as the other checks, with fastfilter as the group number.
        For fastfilter = 1 To antal_tvingat(18)

            antaldiffsumma = 0

            ' Reads the prefix left by earlier filters and compacts survivors into it using
            ' antaldiffsumma.
            For tf = 1 To antalet_kombinationer_utgangsram


                difftarget1 = 0
                difftarget2 = 0

                For rad = 1 To spelobjekt
                    ' Only the sign the row holds at rad is added, and only when the filter marks
                    ' that sign there, so each position adds at most one diff_ram1 value.
                    If utgangssystem(aktivt_tvingatfilter(18, fastfilter), rad, 1) And Mid$(filtreradenkelrad_usystem(tf), rad, 1) = "1" Then difftarget1 = difftarget1 + diff_ram1_utgangsram(aktivt_tvingatfilter(18, fastfilter), 1, rad)
                    If utgangssystem(aktivt_tvingatfilter(18, fastfilter), rad, 2) And Mid$(filtreradenkelrad_usystem(tf), rad, 1) = "2" Then difftarget1 = difftarget1 + diff_ram1_utgangsram(aktivt_tvingatfilter(18, fastfilter), 2, rad)
                    If utgangssystem(aktivt_tvingatfilter(18, fastfilter), rad, 3) And Mid$(filtreradenkelrad_usystem(tf), rad, 1) = "3" Then difftarget1 = difftarget1 + diff_ram1_utgangsram(aktivt_tvingatfilter(18, fastfilter), 3, rad)

                    ' Same conditions as the first sum, drawing values from diff_ram2 instead.
                    If utgangssystem(aktivt_tvingatfilter(18, fastfilter), rad, 1) And Mid$(filtreradenkelrad_usystem(tf), rad, 1) = "1" Then difftarget2 = difftarget2 + diff_ram2_utgangsram(aktivt_tvingatfilter(18, fastfilter), 1, rad)
                    If utgangssystem(aktivt_tvingatfilter(18, fastfilter), rad, 2) And Mid$(filtreradenkelrad_usystem(tf), rad, 1) = "2" Then difftarget2 = difftarget2 + diff_ram2_utgangsram(aktivt_tvingatfilter(18, fastfilter), 2, rad)
                    If utgangssystem(aktivt_tvingatfilter(18, fastfilter), rad, 3) And Mid$(filtreradenkelrad_usystem(tf), rad, 1) = "3" Then difftarget2 = difftarget2 + diff_ram2_utgangsram(aktivt_tvingatfilter(18, fastfilter), 3, rad)

                Next rad
                ' Both bounds are inclusive. For example, sums of 14 and 9 give a difference of 5,
                ' which a range of 3 to 6 keeps and a range of 6 to 9 drops.
                If min_diffsumma_utgangsram(aktivt_tvingatfilter(18, fastfilter)) <= difftarget1 - difftarget2 And max_diffsumma_utgangsram(aktivt_tvingatfilter(18, fastfilter)) >= difftarget1 - difftarget2 Then
                    antaldiffsumma = antaldiffsumma + 1
                    ' antaldiffsumma never exceeds tf, so compacting in place never overwrites a
                    ' row that has not yet been read.
                    filtreradenkelrad_usystem(antaldiffsumma) = filtreradenkelrad_usystem(tf)
                End If
            Next tf
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Difftabell "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(18, fastfilter)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antaldiffsumma
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antaldiffsumma / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antaldiffsumma
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antaldiffsumma) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antaldiffsumma / antalet_kombinationer_grundram_fast)) / 100
            antalet_kombinationer_utgangsram = antaldiffsumma
            My.Application.DoEvents()
        Next

        ' Stops normal flow from falling into the handler label; reaching Resume Next without an
        ' active error would itself raise an error.
        Exit Sub

Hoppa:
        ' Continues with the statement after the one that failed. When that statement is an If
        ' test, its branch is skipped, so the row is not kept by that test.
        Resume Next

    End Sub


End Class
