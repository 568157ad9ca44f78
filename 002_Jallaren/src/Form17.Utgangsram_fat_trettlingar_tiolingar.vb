Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs each active filter of group 148 in turn over the surviving rows. A row is kept only
    ''' when e_tecken_ratt_utgangsram_serie_trettlingar_FAT accepts its count of exact thirteen-long
    ''' runs for that filter. Kept rows are packed to the front of filtreradenkelrad_usystem and the
    ''' row total shrinks, so later filters and later groups scan only what earlier ones kept.
    ''' </summary>
    Sub Kontrollera_trettlingar_serie_tabell_fat()
        Dim antal_korrekta_grundrader As Single = 0
        Dim Raknaren, r1, r2 As Single
        ' antal_tvingat(148) is the number of active filters in group 148. When it is zero the
        ' loop body never runs, and rows, grid and counters stay as they were.
        For r1 = 1 To antal_tvingat(148)
            ' Reset for every filter, because this one counter is both the write index for
            ' compaction and the new row total.
            antal_korrekta_grundrader = 0
            ' A For bound is evaluated once, at loop entry. It holds the total left by the
            ' previous filter, so only survivors are scanned.
            For r2 = 1 To antalet_kombinationer_utgangsram
                Dim minusraknare As String = "-"
                Dim plusraknare As String = "-"
                Dim noll_till_nio_raknare As String = "-"
                Dim RAD As String
                Dim tecken_totalt As Byte
                RAD = ""
                tecken_totalt = 0
                ' Builds RAD with one character per column. For the sign the row has in that
                ' column, the filter's FAT table value is appended if the filter's base system
                ' includes that sign there. A column holding anything other than 1, 2 or 3 appends
                ' nothing, so RAD is then shorter than spelobjekt.
                For Raknaren = 1 To spelobjekt
                    If Mid(filtreradenkelrad_usystem(r2), Raknaren, 1) = "1" And utgangssystem(aktivt_tvingatfilter(148, r1), Raknaren, 1) Then RAD = RAD & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(148, r1), 1, Raknaren)
                    If Mid(filtreradenkelrad_usystem(r2), Raknaren, 1) = "2" And utgangssystem(aktivt_tvingatfilter(148, r1), Raknaren, 2) Then RAD = RAD & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(148, r1), 2, Raknaren)
                    If Mid(filtreradenkelrad_usystem(r2), Raknaren, 1) = "3" And utgangssystem(aktivt_tvingatfilter(148, r1), Raknaren, 3) Then RAD = RAD & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(148, r1), 3, Raknaren)

                    ' The dash marks a column whose sign lies outside the filter's base system, so
                    ' it breaks any run passing through that column.
                    If Mid(filtreradenkelrad_usystem(r2), Raknaren, 1) = "1" And Not utgangssystem(aktivt_tvingatfilter(148, r1), Raknaren, 1) Then RAD = RAD & "-"
                    If Mid(filtreradenkelrad_usystem(r2), Raknaren, 1) = "2" And Not utgangssystem(aktivt_tvingatfilter(148, r1), Raknaren, 2) Then RAD = RAD & "-"
                    If Mid(filtreradenkelrad_usystem(r2), Raknaren, 1) = "3" And Not utgangssystem(aktivt_tvingatfilter(148, r1), Raknaren, 3) Then RAD = RAD & "-"
                Next
                ' Makes three copies of RAD, each led by a dash, one per value counted below. The
                ' leading dash lets a run that starts in the first column still match a pattern
                ' that begins with a dash.
                minusraknare = minusraknare + RAD
                plusraknare = plusraknare + RAD
                noll_till_nio_raknare = noll_till_nio_raknare + RAD
                ' Each copy goes to StrRep with the two values it does not count: 2 and 3 for the
                ' copy searched for 1s, 1 and 3 for the 2s, 1 and 2 for the 3s. The counting below
                ' relies on these calls leaving each copy holding only its one value and dashes.
                StrRep("2", "-", minusraknare)
                StrRep("3", "-", minusraknare)
                StrRep("1", "-", plusraknare)
                StrRep("3", "-", plusraknare)
                StrRep("1", "-", noll_till_nio_raknare)
                StrRep("2", "-", noll_till_nio_raknare)
                ' The trailing dash does for a run ending in the last column what the leading dash
                ' does for the first.
                minusraknare = minusraknare & "-"
                plusraknare = plusraknare & "-"
                noll_till_nio_raknare = noll_till_nio_raknare & "-"
                ' Each pattern is thirteen equal values between dashes, so it matches a run of
                ' exactly thirteen: a longer run has no dash right after its thirteenth value.
                ' Example: with spelobjekt 13 and every column giving 1, the first copy is
                ' "-1111111111111-" and counts 1, while the other two count 0, so tecken_totalt is
                ' 1.
                tecken_totalt = tecken_totalt + StrCount(minusraknare, "-1111111111111-") + StrCount(plusraknare, "-2222222222222-") + StrCount(noll_till_nio_raknare, "-3333333333333-")

                ' The filter's table decides which run counts are accepted. A rejected row is
                ' simply not copied forward.
                If e_tecken_ratt_utgangsram_serie_trettlingar_FAT(aktivt_tvingatfilter(148, r1), tecken_totalt) = True Then
                    antal_korrekta_grundrader = antal_korrekta_grundrader + 1
                    ' Compaction happens in place. The write index never passes r2, since it grows
                    ' by at most one per row read, so no unread row is overwritten. Slots beyond
                    ' the new total keep stale rows.
                    filtreradenkelrad_usystem(antal_korrekta_grundrader) = filtreradenkelrad_usystem(r2)
                End If
            Next
            ' testade_utgangsrader and totalt_antal_utgangsfilter span all filter groups, so the
            ' label shows overall progress. For example, 3 of 8 gives Int(10000 * 3 / 8) / 100 =
            ' 37.5 %.
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            ' The new grid row is addressed as antalfilter - 1. This holds only while antalfilter
            ' equals the grid's row count before each Rows.Add.
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie trettlingar FAT-tabell "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(148, r1)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antal_korrekta_grundrader
            ' Percentages are truncated to two decimals: 1234 kept of 5000 gives Int(10000 * 1234
            ' / 5000) / 100 = 2468 / 100 = 24.68. If an earlier filter left no rows, the Single
            ' division is 0 / 0 and yields NaN rather than an error.
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antal_korrekta_grundrader / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antal_korrekta_grundrader
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antal_korrekta_grundrader) / antalet_kombinationer_utgangsram) / 100
            ' Measured against antalet_kombinationer_grundram_fast, which this code never changes.
            ' It shows what is left of the fixed base frame, not of this filter's input.
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antal_korrekta_grundrader / antalet_kombinationer_grundram_fast)) / 100

            ' Must come after the grid cells, since cells 3 to 5 still need the input count. From
            ' here on, the next filter and any later group see only the kept rows.
            antalet_kombinationer_utgangsram = antal_korrekta_grundrader

            ' Lets the form repaint the label and grid between filters during a long run.
            My.Application.DoEvents()

        Next
    End Sub

    ''' <summary>
    ''' Same pass as the thirteen check, but for group 147, with runs of exactly twelve accepted by
    ''' e_tecken_ratt_utgangsram_serie_tolvingar_FAT. Every group shrinks the same shared row list,
    ''' so the grid numbers of later filters depend on which groups ran before.
    ''' </summary>
    Sub Kontrollera_tolvingar_serie_tabell_fat()
        Dim antal_korrekta_grundrader As Single = 0
        Dim Raknaren, r1, r2 As Single
        ' Loops over the filters active in group 147. Each filter sees only the rows the previous
        ' one kept.
        For r1 = 1 To antal_tvingat(147)
            antal_korrekta_grundrader = 0
            For r2 = 1 To antalet_kombinationer_utgangsram
                Dim minusraknare As String = "-"
                Dim plusraknare As String = "-"
                Dim noll_till_nio_raknare As String = "-"
                Dim RAD As String
                Dim tecken_totalt As Byte
                RAD = ""
                tecken_totalt = 0
                ' Every lookup here uses filter aktivt_tvingatfilter(147, r1), both for the base
                ' system and for the FAT table values.
                For Raknaren = 1 To spelobjekt
                    If Mid(filtreradenkelrad_usystem(r2), Raknaren, 1) = "1" And utgangssystem(aktivt_tvingatfilter(147, r1), Raknaren, 1) Then RAD = RAD & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(147, r1), 1, Raknaren)
                    If Mid(filtreradenkelrad_usystem(r2), Raknaren, 1) = "2" And utgangssystem(aktivt_tvingatfilter(147, r1), Raknaren, 2) Then RAD = RAD & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(147, r1), 2, Raknaren)
                    If Mid(filtreradenkelrad_usystem(r2), Raknaren, 1) = "3" And utgangssystem(aktivt_tvingatfilter(147, r1), Raknaren, 3) Then RAD = RAD & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(147, r1), 3, Raknaren)

                    If Mid(filtreradenkelrad_usystem(r2), Raknaren, 1) = "1" And Not utgangssystem(aktivt_tvingatfilter(147, r1), Raknaren, 1) Then RAD = RAD & "-"
                    If Mid(filtreradenkelrad_usystem(r2), Raknaren, 1) = "2" And Not utgangssystem(aktivt_tvingatfilter(147, r1), Raknaren, 2) Then RAD = RAD & "-"
                    If Mid(filtreradenkelrad_usystem(r2), Raknaren, 1) = "3" And Not utgangssystem(aktivt_tvingatfilter(147, r1), Raknaren, 3) Then RAD = RAD & "-"
                Next
                minusraknare = minusraknare + RAD
                plusraknare = plusraknare + RAD
                noll_till_nio_raknare = noll_till_nio_raknare + RAD
                StrRep("2", "-", minusraknare)
                StrRep("3", "-", minusraknare)
                StrRep("1", "-", plusraknare)
                StrRep("3", "-", plusraknare)
                StrRep("1", "-", noll_till_nio_raknare)
                StrRep("2", "-", noll_till_nio_raknare)
                minusraknare = minusraknare & "-"
                plusraknare = plusraknare & "-"
                noll_till_nio_raknare = noll_till_nio_raknare & "-"
                ' Example with 13 columns: table values of twelve 2s then a 1 give a second copy
                ' of "-222222222222--" after StrRep and the trailing dash, so it matches once. The
                ' first copy becomes all dashes except the final 1, so tecken_totalt is 1.
                tecken_totalt = tecken_totalt + StrCount(minusraknare, "-111111111111-") + StrCount(plusraknare, "-222222222222-") + StrCount(noll_till_nio_raknare, "-333333333333-")

                If e_tecken_ratt_utgangsram_serie_tolvingar_FAT(aktivt_tvingatfilter(147, r1), tecken_totalt) = True Then
                    antal_korrekta_grundrader = antal_korrekta_grundrader + 1
                    ' A kept row lands in its own slot or an earlier one, so the rows still to be
                    ' read stay intact.
                    filtreradenkelrad_usystem(antal_korrekta_grundrader) = filtreradenkelrad_usystem(r2)
                End If
            Next
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            ' This label is the only cell telling the groups apart in the grid; cell 1 holds the
            ' filter number.
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie tolvingar FAT-tabell "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(147, r1)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antal_korrekta_grundrader
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antal_korrekta_grundrader / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antal_korrekta_grundrader
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antal_korrekta_grundrader) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antal_korrekta_grundrader / antalet_kombinationer_grundram_fast)) / 100

            ' Shrinks the shared total that the next filter, and the eleven and ten checks, loop
            ' over.
            antalet_kombinationer_utgangsram = antal_korrekta_grundrader

            My.Application.DoEvents()

        Next
    End Sub

    ''' <summary>
    ''' Same pass for group 146, counting runs of exactly eleven and accepting rows through
    ''' e_tecken_ratt_utgangsram_serie_elvingar_FAT. Rows removed by the thirteen or twelve checks
    ''' are already gone if those ran first.
    ''' </summary>
    Sub Kontrollera_elvingar_serie_tabell_fat()
        Dim antal_korrekta_grundrader As Single = 0
        Dim Raknaren, r1, r2 As Single
        For r1 = 1 To antal_tvingat(146)
            antal_korrekta_grundrader = 0
            For r2 = 1 To antalet_kombinationer_utgangsram
                Dim minusraknare As String = "-"
                Dim plusraknare As String = "-"
                Dim noll_till_nio_raknare As String = "-"
                Dim RAD As String
                Dim tecken_totalt As Byte
                RAD = ""
                tecken_totalt = 0
                ' Builds RAD from the FAT table values of filter aktivt_tvingatfilter(146, r1).
                For Raknaren = 1 To spelobjekt
                    If Mid(filtreradenkelrad_usystem(r2), Raknaren, 1) = "1" And utgangssystem(aktivt_tvingatfilter(146, r1), Raknaren, 1) Then RAD = RAD & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(146, r1), 1, Raknaren)
                    If Mid(filtreradenkelrad_usystem(r2), Raknaren, 1) = "2" And utgangssystem(aktivt_tvingatfilter(146, r1), Raknaren, 2) Then RAD = RAD & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(146, r1), 2, Raknaren)
                    If Mid(filtreradenkelrad_usystem(r2), Raknaren, 1) = "3" And utgangssystem(aktivt_tvingatfilter(146, r1), Raknaren, 3) Then RAD = RAD & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(146, r1), 3, Raknaren)

                    If Mid(filtreradenkelrad_usystem(r2), Raknaren, 1) = "1" And Not utgangssystem(aktivt_tvingatfilter(146, r1), Raknaren, 1) Then RAD = RAD & "-"
                    If Mid(filtreradenkelrad_usystem(r2), Raknaren, 1) = "2" And Not utgangssystem(aktivt_tvingatfilter(146, r1), Raknaren, 2) Then RAD = RAD & "-"
                    If Mid(filtreradenkelrad_usystem(r2), Raknaren, 1) = "3" And Not utgangssystem(aktivt_tvingatfilter(146, r1), Raknaren, 3) Then RAD = RAD & "-"
                Next
                minusraknare = minusraknare + RAD
                plusraknare = plusraknare + RAD
                noll_till_nio_raknare = noll_till_nio_raknare + RAD
                StrRep("2", "-", minusraknare)
                StrRep("3", "-", minusraknare)
                StrRep("1", "-", plusraknare)
                StrRep("3", "-", plusraknare)
                StrRep("1", "-", noll_till_nio_raknare)
                StrRep("2", "-", noll_till_nio_raknare)
                minusraknare = minusraknare & "-"
                plusraknare = plusraknare & "-"
                noll_till_nio_raknare = noll_till_nio_raknare & "-"
                ' Because of the framing dashes, a run of twelve 1s counts 0 here. The pattern
                ' needs a dash after the eleventh 1 and finds a 1, and shifting the match one
                ' place needs a dash before it and finds a 1 too. That run is counted only by the
                ' twelve check.
                tecken_totalt = tecken_totalt + StrCount(minusraknare, "-11111111111-") + StrCount(plusraknare, "-22222222222-") + StrCount(noll_till_nio_raknare, "-33333333333-")

                ' Acceptance is looked up per filter and per count, so each filter may allow a
                ' different set of counts.
                If e_tecken_ratt_utgangsram_serie_elvingar_FAT(aktivt_tvingatfilter(146, r1), tecken_totalt) = True Then
                    antal_korrekta_grundrader = antal_korrekta_grundrader + 1
                    ' Same in-place packing as the other checks; the order of the kept rows is
                    ' preserved.
                    filtreradenkelrad_usystem(antal_korrekta_grundrader) = filtreradenkelrad_usystem(r2)
                End If
            Next
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            ' Labels the grid row for group 146.
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie elvingar FAT-tabell "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(146, r1)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antal_korrekta_grundrader
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antal_korrekta_grundrader / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antal_korrekta_grundrader
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antal_korrekta_grundrader) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antal_korrekta_grundrader / antalet_kombinationer_grundram_fast)) / 100

            ' Kept count becomes the input size for the next filter in this group and for later
            ' groups.
            antalet_kombinationer_utgangsram = antal_korrekta_grundrader

            ' Yields to the message loop so the progress label updates.
            My.Application.DoEvents()

        Next
    End Sub

    ''' <summary>
    ''' Same pass for group 145, counting runs of exactly ten and accepting rows through
    ''' e_tecken_ratt_utgangsram_serie_tiolingar_FAT.
    ''' </summary>
    Sub Kontrollera_tiolingar_serie_tabell_fat()
        Dim antal_korrekta_grundrader As Single = 0
        Dim Raknaren, r1, r2 As Single
        For r1 = 1 To antal_tvingat(145)
            antal_korrekta_grundrader = 0
            For r2 = 1 To antalet_kombinationer_utgangsram
                Dim minusraknare As String = "-"
                Dim plusraknare As String = "-"
                Dim noll_till_nio_raknare As String = "-"
                Dim RAD As String
                Dim tecken_totalt As Byte
                RAD = ""
                tecken_totalt = 0
                ' Builds RAD from the FAT table values of filter aktivt_tvingatfilter(145, r1).
                For Raknaren = 1 To spelobjekt
                    If Mid(filtreradenkelrad_usystem(r2), Raknaren, 1) = "1" And utgangssystem(aktivt_tvingatfilter(145, r1), Raknaren, 1) Then RAD = RAD & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(145, r1), 1, Raknaren)
                    If Mid(filtreradenkelrad_usystem(r2), Raknaren, 1) = "2" And utgangssystem(aktivt_tvingatfilter(145, r1), Raknaren, 2) Then RAD = RAD & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(145, r1), 2, Raknaren)
                    If Mid(filtreradenkelrad_usystem(r2), Raknaren, 1) = "3" And utgangssystem(aktivt_tvingatfilter(145, r1), Raknaren, 3) Then RAD = RAD & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(145, r1), 3, Raknaren)

                    If Mid(filtreradenkelrad_usystem(r2), Raknaren, 1) = "1" And Not utgangssystem(aktivt_tvingatfilter(145, r1), Raknaren, 1) Then RAD = RAD & "-"
                    If Mid(filtreradenkelrad_usystem(r2), Raknaren, 1) = "2" And Not utgangssystem(aktivt_tvingatfilter(145, r1), Raknaren, 2) Then RAD = RAD & "-"
                    If Mid(filtreradenkelrad_usystem(r2), Raknaren, 1) = "3" And Not utgangssystem(aktivt_tvingatfilter(145, r1), Raknaren, 3) Then RAD = RAD & "-"
                Next
                minusraknare = minusraknare + RAD
                plusraknare = plusraknare + RAD
                noll_till_nio_raknare = noll_till_nio_raknare + RAD
                StrRep("2", "-", minusraknare)
                StrRep("3", "-", minusraknare)
                StrRep("1", "-", plusraknare)
                StrRep("3", "-", plusraknare)
                StrRep("1", "-", noll_till_nio_raknare)
                StrRep("2", "-", noll_till_nio_raknare)
                minusraknare = minusraknare & "-"
                plusraknare = plusraknare & "-"
                noll_till_nio_raknare = noll_till_nio_raknare & "-"
                ' Example with 13 columns: values of ten 1s, then a dash, then two 2s give a first
                ' copy of "-1111111111---", which matches once. The second copy keeps only the 2s,
                ' which form no ten-run, so tecken_totalt is 1.
                tecken_totalt = tecken_totalt + StrCount(minusraknare, "-1111111111-") + StrCount(plusraknare, "-2222222222-") + StrCount(noll_till_nio_raknare, "-3333333333-")

                ' A row is kept only if this filter's table accepts its count of ten-runs.
                If e_tecken_ratt_utgangsram_serie_tiolingar_FAT(aktivt_tvingatfilter(145, r1), tecken_totalt) = True Then
                    antal_korrekta_grundrader = antal_korrekta_grundrader + 1
                    ' The write index never passes r2, so packing in place loses no unread row.
                    filtreradenkelrad_usystem(antal_korrekta_grundrader) = filtreradenkelrad_usystem(r2)
                End If
            Next
            ' The label reaches 100 % only when testade_utgangsrader has climbed to
            ' totalt_antal_utgangsfilter across all groups.
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            ' Labels the grid row for group 145.
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie tiolingar FAT-tabell "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(145, r1)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antal_korrekta_grundrader
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antal_korrekta_grundrader / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antal_korrekta_grundrader
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antal_korrekta_grundrader) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antal_korrekta_grundrader / antalet_kombinationer_grundram_fast)) / 100

            ' Must stay after the grid cells, which use the total from before this filter.
            antalet_kombinationer_utgangsram = antal_korrekta_grundrader

            ' Lets the grid and label repaint before the next filter starts.
            My.Application.DoEvents()

        Next
    End Sub
End Class
