Imports System.Data.OleDb
Imports Newtonsoft.Json
Partial Public Class Form42
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads a coupon file line by line with LineInput on file number 1 into shared arrays and
    ''' variables, in one fixed order that makes up the whole layout of the file. Each value takes
    ''' exactly one line. Some loops take their bounds from counts read earlier in the file, so they
    ''' read a varying number of lines. Adding, removing or reordering any read moves every later
    ''' value onto the wrong variable.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click

        ' A missing or short file goes to Fel below: file number 1 is released and a message shown.
        On Error GoTo Fel
        ' Releases file number 1 first, so a handle that an earlier run left open under that
        ' number does not make the FileOpen below fail.
        FileClose(1)
        ' The path is exePath, then the spelfiler folder, then the typed name plus .txt; a name of
        ' omg12 opens exePath & "\spelfiler\omg12.txt". OpenMode.Input fails (to Fel) if that file
        ' does not exist.
        FileOpen(1, exePath & "\spelfiler\" & TextBox1.Text & ".txt", OpenMode.Input)
        ' Three single header lines come first, in this order: aktivkupongnamn, spelbolag, omgang.
        ' The draw number is set from omgang and shown as the coupon load does.
        aktivkupongnamn = LineInput(1)
        spelbolag = LineInput(1)
        omgang = LineInput(1)
        kupong_drawnr = Val(omgang)
        Form4.Label1.Text = "Kupong nr: " & kupong_drawnr
        ' Each of the 15 matches takes 17 consecutive lines, so this loop reads 255 lines. Within
        ' a match, SFT, TTT, Odds and FAT are each read as three lines for columns 1 to 3.
        For s As Integer = 1 To 15
            matchstart(s) = LineInput(1)
            matchid(s) = LineInput(1)
            hemmalag(s) = LineInput(1)
            bortalag(s) = LineInput(1)
            ' spelobjekt is a single variable, so every match overwrites it and only the line read
            ' for match 15 remains. The read must stay so that the next line lands in SFT.
            spelobjekt = LineInput(1)
            SFT(s, 1) = LineInput(1)
            SFT(s, 2) = LineInput(1)
            SFT(s, 3) = LineInput(1)
            TTT(s, 1) = LineInput(1)
            TTT(s, 2) = LineInput(1)
            TTT(s, 3) = LineInput(1)
            Odds(s, 1) = LineInput(1)
            Odds(s, 2) = LineInput(1)
            Odds(s, 3) = LineInput(1)
            FAT(s, 1) = LineInput(1)
            FAT(s, 2) = LineInput(1)
            FAT(s, 3) = LineInput(1)


        Next
        ' Always exactly 200 filter lines, for indexes 1 to 200; index 0 is not touched.
        For s As Integer = 1 To 200
            filter(s) = LineInput(1)

        Next
        ' egentabell and then grundram each take 14 rows of three lines, 42 lines apiece.
        For s As Integer = 1 To 14

            egentabell(s, 1) = LineInput(1)
            egentabell(s, 2) = LineInput(1)
            egentabell(s, 3) = LineInput(1)

        Next

        For gram As Integer = 1 To 14
            grundram(gram, 1) = LineInput(1)
            grundram(gram, 2) = LineInput(1)
            grundram(gram, 3) = LineInput(1)
        Next
        ' Ladda in alla utgångssystem
        antal_hittade_utgangsrader = LineInput(1)
        ' The count read just before sets how many utgangssystem rows follow, each taking 14 × 3 =
        ' 42 lines. A count of 3 reads 126 lines and a count of 0 reads none. A wrong count
        ' misaligns everything after it.
        For s As Integer = 1 To antal_hittade_utgangsrader
            For gram As Integer = 1 To 14
                utgangssystem(s, gram, 1) = LineInput(1)
                utgangssystem(s, gram, 2) = LineInput(1)
                utgangssystem(s, gram, 3) = LineInput(1)
            Next
        Next
        ' The systems above the file's count are cleared, so none of the workspace's stays.
        For s As Integer = antal_hittade_utgangsrader + 1 To UBound(utgangssystem, 1)
            For gram As Integer = 1 To 14
                utgangssystem(s, gram, 1) = False
                utgangssystem(s, gram, 2) = False
                utgangssystem(s, gram, 3) = False
            Next
        Next
        ' ladda in egetabell konverteringstabell
        For s As Integer = 1 To 14
            ' For each of the 14 rows, the 30 variants are read in turn, each as three lines for
            ' columns 1 to 3, which gives 1260 lines in all.
            For v As Integer = 1 To 30
                egentabell_konvertering(s, 1, v) = LineInput(1)
                egentabell_konvertering(s, 2, v) = LineInput(1)
                egentabell_konvertering(s, 3, v) = LineInput(1)
            Next
        Next
        ' Thirty text lines, one for each variant slot v used just above.
        For konv As Integer = 1 To 30
            tabell_text_konvertering(konv) = LineInput(1)
        Next
        ' Laddar in grundramen antalettor grundramen
        For gram As Integer = 0 To 14
            ' These count arrays start at index 0, so 0 To 14 reads 15 lines. Bounds differ from
            ' array to array, for example 0 To 7 for singlar, 0 To 5 for dubletter and 0 To 3 for
            ' tripplar. Each loop must keep its exact bound or the position drifts.
            antalettor_grundram(gram) = LineInput(1)
        Next
        ' Laddar in grundramen antalkryss grundramen
        For gram As Integer = 0 To 14
            antalkryss_grundram(gram) = LineInput(1)
        Next
        ' Laddar in grundramen antaltvaor grundramen
        For gram As Integer = 0 To 14
            antaltvaor_grundram(gram) = LineInput(1)
        Next
        ' Laddar in grundramen antal_ekt_grundramen
        For gram As Integer = 0 To 14
            antal_ekt_grundram(gram) = LineInput(1)
        Next
        ' Laddar in grundramen antalettor_ifoljd_grundramen
        For gram As Integer = 0 To 14
            antalettor_ifoljd_grundram(gram) = LineInput(1)
        Next
        ' Laddar in grundramen antalkryss_ifoljd_grundramen
        For gram As Integer = 0 To 14
            antalkryss_ifoljd_grundram(gram) = LineInput(1)
        Next
        ' Laddar in grundramen antaltvaor_ifoljd_grundramen
        For gram As Integer = 0 To 14
            antaltvaor_ifoljd_grundram(gram) = LineInput(1)
        Next
        ' Laddar in grundramen antal_ekt_ifoljd_grundramen
        For gram As Integer = 0 To 14
            antal_ekt_ifoljd_grundram(gram) = LineInput(1)
        Next
        ' Laddar in grundramen antalettor_lucka_grundramen
        For gram As Integer = 0 To 14
            antalettor_lucka_grundram(gram) = LineInput(1)
        Next
        ' Laddar in grundramen antalkryss_lucka_grundramen
        For gram As Integer = 0 To 14
            antalkryss_lucka_grundram(gram) = LineInput(1)
        Next
        ' Laddar in grundramen antaltvaor_lucka_grundramen
        For gram As Integer = 0 To 14
            antaltvaor_lucka_grundram(gram) = LineInput(1)
        Next
        ' Laddar in grundramen antal_ekt_lucka_grundramen
        For gram As Integer = 0 To 14
            antal_ekt_lucka_grundram(gram) = LineInput(1)
        Next
        ' Laddar in grundramen antalettor_singlar_grundramen
        For gram As Integer = 0 To 7
            antalettor_singlar_grundram(gram) = LineInput(1)
        Next
        ' Laddar in grundramen antalkryss_singlar_grundramen
        For gram As Integer = 0 To 7
            antalkryss_singlar_grundram(gram) = LineInput(1)
        Next
        ' Laddar in grundramen antaltvaor_singlar_grundramen
        For gram As Integer = 0 To 7
            antaltvaor_singlar_grundram(gram) = LineInput(1)
        Next
        ' Laddar in grundramen antal_1x2_singlar_grundramen
        For gram As Integer = 0 To 14
            ' The 1x2 singlar array runs 0 To 14, which is wider than the 0 To 7 arrays next to
            ' it.
            antal_1x2_singlar_grundram(gram) = LineInput(1)
        Next
        ' Laddar in grundramen antal_ekt_singlar_grundramen
        For gram As Integer = 0 To 7
            antal_ekt_singlar_grundram(gram) = LineInput(1)
        Next
        ' Laddar in grundramen antalettor_dubletter_grundramen
        For gram As Integer = 0 To 5
            antalettor_dubletter_grundram(gram) = LineInput(1)
        Next
        ' Laddar in grundramen antalkryss_dubletter_grundramen
        For gram As Integer = 0 To 5
            antalkryss_dubletter_grundram(gram) = LineInput(1)
        Next
        ' Laddar in grundramen antaltvaor_dubletter_grundramen
        For gram As Integer = 0 To 5
            antaltvaor_dubletter_grundram(gram) = LineInput(1)
        Next
        ' Laddar in grundramen antal_1x2_dubletter_grundramen
        For gram As Integer = 0 To 7
            ' The 1x2 dubletter array runs 0 To 7, while its neighbours run 0 To 5.
            antal_1x2_dubletter_grundram(gram) = LineInput(1)
        Next
        ' Laddar in grundramen antal_ekt_dubletter_grundramen
        For gram As Integer = 0 To 5
            antal_ekt_dubletter_grundram(gram) = LineInput(1)
        Next
        ' Laddar in grundramen antalettor_tripplar_grundramen
        For gram As Integer = 0 To 3
            antalettor_tripplar_grundram(gram) = LineInput(1)
        Next
        ' Laddar in grundramen antalkryss_tripplar_grundramen
        For gram As Integer = 0 To 3
            antalkryss_tripplar_grundram(gram) = LineInput(1)
        Next
        ' Laddar in grundramen antaltvaor_tripplar_grundramen
        For gram As Integer = 0 To 3
            antaltvaor_tripplar_grundram(gram) = LineInput(1)
        Next
        ' Laddar in grundramen antal_1x2_tripplar_grundramen
        For gram As Integer = 0 To 4
            ' The 1x2 tripplar array runs 0 To 4, one more than the other tripplar arrays.
            antal_1x2_tripplar_grundram(gram) = LineInput(1)
        Next
        ' Laddar in grundramen antal_ekt_tripplar_grundramen
        For s_d As Integer = 0 To 3
            antal_ekt_tripplar_grundram(s_d) = LineInput(1)
        Next
        ' Laddar in grundramen antal_filtertyper_grundramen
        For gram As Integer = 0 To 50
            ' Fifty-one lines for indexes 0 to 50, always read in full, whatever the count that
            ' follows.
            antal_filtertyper_grundram(gram) = LineInput(1)
        Next
        ' Laddar in grundramen antal_filtertyp_grundramen
        antal_filtertyp_grundram = LineInput(1)
        ' The count read just before decides how many filtertyp_grundram lines follow. With 0 none
        ' are read, and the next line already belongs to antal_sekvenser_grundram.
        If antal_filtertyp_grundram > 0 Then
            For s As Integer = 1 To antal_filtertyp_grundram
                filtertyp_grundram(s) = LineInput(1)
            Next
        End If
        ' Laddar in grundramen antal_sekvenser_grundramen
        For gram As Integer = 0 To 100
            ' 101 lines for indexes 0 to 100.
            antal_sekvenser_grundram(gram) = LineInput(1)
        Next
        ' Laddar in grundramen antal_sekvens_grundramen
        antal_sekvens_grundram = LineInput(1)
        If antal_sekvens_grundram > 0 Then
            ' A count of 4 reads sekvens_grundram(1) to sekvens_grundram(4), four lines, and
            ' leaves higher indexes unchanged.
            For s As Integer = 1 To antal_sekvens_grundram
                sekvens_grundram(s) = LineInput(1)
            Next
        End If
        ' L dder in textbox_inverstyp_grundramen
        For gram As Integer = 0 To 50
            ' The inverse types follow the same pattern as the filter types: 51 fixed lines, then
            ' a count, then that many entries.
            antal_inverstyper_grundram(gram) = LineInput(1)
        Next
        ' L dder in textbox_inverstyp_grundramen
        antal_inverstyp_grundram = LineInput(1)
        If antal_inverstyp_grundram > 0 Then
            For s As Integer = 1 To antal_inverstyp_grundram
                inverstyper_grundram(s) = LineInput(1)
            Next
        End If
        ' L dder in antal_inverssekvenser_grundramen
        For gram As Integer = 0 To 100
            ' The inverse sequences follow the same pattern as the sequences: 101 fixed lines,
            ' then a count and its entries.
            antal_inverssekvenser_grundram(gram) = LineInput(1)
        Next
        ' L dder in antal_inverssekvens_grundramen
        antal_inverssekvens_grundram = LineInput(1)
        If antal_inverssekvens_grundram > 0 Then
            For s As Integer = 1 To antal_inverssekvens_grundram
                invers_sekvens_grundram(s) = LineInput(1)
            Next
        End If
        ' L dder in antalettor_uppkomster
        For gram As Integer = 0 To 7
            ' Each uppkomster array takes 8 lines, except the 1x2 array, which takes 15.
            antalettor_uppkomster(gram) = LineInput(1)
        Next
        ' L dder in antalkryss_uppkomster
        For gram As Integer = 0 To 7
            antalkryss_uppkomster(gram) = LineInput(1)
        Next
        ' L dder in antaltvaor_uppkomster
        For gram As Integer = 0 To 7
            antaltvaor_uppkomster(gram) = LineInput(1)
        Next
        ' L dder in antal1x2_uppkomster
        For gram As Integer = 0 To 14
            antal1x2_uppkomster(gram) = LineInput(1)
        Next
        ' L dder in antalekt_uppkomster
        For gram As Integer = 0 To 7
            antalekt_uppkomster(gram) = LineInput(1)
        Next
        ' Laddar in tkn2_grundramen
        For gram As Integer = 1 To 9
            ' These three arrays start at index 1 and take 9, 12 and 11 lines.
            antal_tkn2_grundram(gram) = LineInput(1)
        Next
        ' Laddar in tkn3_grundramen
        For gram As Integer = 1 To 12
            antal_tkn3_grundram(gram) = LineInput(1)
        Next
        ' Laddar in tkn4_grundramen
        For gram As Integer = 1 To 11
            antal_tkn4_grundram(gram) = LineInput(1)
        Next
        ' Laddar in sorterade kombinationer
        For s As Integer = 0 To 14
            For gram As Integer = 0 To 14
                For konv As Integer = 0 To 14
                    ' 15 × 15 × 15 = 3375 lines, with the last index changing fastest.
                    sorterade_kombinationer_grundram(s, gram, konv) = LineInput(1)
                Next
            Next
        Next

        ' Four single lines hold the SFT and FAT point limits, min before max.
        min_sft_poang = LineInput(1)
        max_sft_poang = LineInput(1)
        fat_min_fat_poang = LineInput(1)
        fat_max_fat_poang = LineInput(1)
        ' For each of the 8 tables: min, max and the text line, then 14 × 3 point values. That is
        ' 45 lines per table and 360 in all.
        For s As Integer = 1 To 8
            etabell_min_sft_poang_grundrgam(s) = LineInput(1)
            etabell_max_sft_poang_grundrgam(s) = LineInput(1)
            textbox_Etecken_poangsumma_grundram(s) = LineInput(1)
            For j As Integer = 1 To 14
                For konv As Integer = 1 To 3
                    etabell_poang_aktivtabell(j, konv, s) = LineInput(1)
                Next
            Next
        Next
        ' Per table: four single lines, then 14 × 3 × 2 values with k innermost. That is 88 lines
        ' per table and 704 in all.
        For s As Integer = 1 To 8
            etabell_min_sft_poangdiff_grundrgam(s) = LineInput(1)
            etabell_max_sft_poangdiff_grundrgam(s) = LineInput(1)
            textbox_poangdiff_grundram(s, 1) = LineInput(1)
            textbox_poangdiff_grundram(s, 2) = LineInput(1)
            For j As Integer = 1 To 14
                For konv As Integer = 1 To 3
                    For k As Integer = 1 To 2
                        etabell_poangdiff_aktivtabell(j, konv, s, k) = LineInput(1)
                    Next
                Next
            Next
        Next
        ' Per table: one text line, then for each j from 0 to 14 one tal value followed by its
        ' three table values, then 101 counts. That is 1 + 60 + 101 = 162 lines per table.
        For s As Integer = 1 To 8
            textbox_antal_Etecken_grundram(s) = LineInput(1)
            For j As Integer = 0 To 14
                antal_Etecken_tal_grundram(j, s) = LineInput(1)
                For k As Integer = 1 To 3
                    antal_Etcken_tabell_grundram(j, k, s) = LineInput(1)
                Next
            Next
            For j As Integer = 0 To 100
                antal_Etecken_grundram(j, s) = LineInput(1)
            Next
        Next


        ' Same 162-line layout per table as the block above, filling the ifoljd arrays.
        For s As Integer = 1 To 8
            textbox_Etecken_ifoljd_grundram(s) = LineInput(1)
            For j As Integer = 0 To 14
                antal_Etecken_ifoljd_tal_grundram(j, s) = LineInput(1)
                For k As Integer = 1 To 3
                    antal_Etecken_ifoljd_tabell_grundram(j, k, s) = LineInput(1)
                Next
            Next
            For j As Integer = 0 To 100
                antal_Etecken_ifoljd_grundram(j, s) = LineInput(1)
            Next
        Next

        ' Same 162-line layout again, filling the avstand arrays.
        For s As Integer = 1 To 8
            textbox_Etecken_avstand_grundram(s) = LineInput(1)
            For j As Integer = 0 To 14
                antal_Etecken_avstand_tal_grundram(j, s) = LineInput(1)
                For k As Integer = 1 To 3
                    antal_Etecken_avstand_tabell_grundram(j, k, s) = LineInput(1)
                Next
            Next
            For j As Integer = 0 To 100
                antal_Etecken_avstand_grundram(j, s) = LineInput(1)
            Next
        Next

        ' 51 × 8 = 408 lines, with the table index j innermost.
        For s As Integer = 0 To 50
            For j As Integer = 1 To 8
                antal_etabell_sekvenstyper_grundram(s, j) = LineInput(1)
            Next
        Next

        ' The count for a table gates its whole block of 50 entries. A count of 0 skips all 50
        ' lines, while any positive count, even 3, reads all 50.
        For s As Integer = 1 To 8
            antal_etabell_sekvenstyp_grundram(s) = LineInput(1)
            For j As Integer = 1 To 50
                If antal_etabell_sekvenstyp_grundram(s) > 0 Then
                    esekvensetyp_etabell_grundram(j, s) = LineInput(1)
                End If
            Next
        Next

        ' 14 × 3 × 8 = 336 lines, with the table index k innermost.
        For s As Integer = 1 To 14
            For j As Integer = 1 To 3
                For k As Integer = 1 To 8
                    antal_Etecken_sekvenstyp_tabell_grundram(s, j, k) = LineInput(1)
                Next
            Next
        Next
        ' 101 × 8 = 808 lines, with the table index innermost.
        For s As Integer = 0 To 100
            For j As Integer = 1 To 8
                antal_etabell_sekvenser_grundram(s, j) = LineInput(1)
            Next
        Next

        ' Same gate as for the sequence types, but over 100 entries: any positive count reads
        ' exactly 100 lines, and 0 reads none.
        For s As Integer = 1 To 8
            antal_etabell_sekvens_grundram(s) = LineInput(1)
            For j As Integer = 1 To 100
                If antal_etabell_sekvens_grundram(s) > 0 Then
                    esekvenser_etabell_grundram(j, s) = LineInput(1)
                End If
            Next
        Next

        For s As Integer = 1 To 14
            For j As Integer = 1 To 3
                For k As Integer = 1 To 8
                    antal_Etecken_sekvenser_tabell_grundram(s, j, k) = LineInput(1)
                Next
            Next
        Next

        ' The inverse-type arrays repeat the layout of the sequence-type arrays: 408 fixed lines,
        ' then a gated 50 per table, then 336 lines.
        For s As Integer = 0 To 50
            For j As Integer = 1 To 8
                antal_etabell_inverstyper_grundram(s, j) = LineInput(1)
            Next
        Next
        For s As Integer = 1 To 8
            antal_etabell_inverstyp_grundram(s) = LineInput(1)
            For j As Integer = 1 To 50
                ' As with the sequence types, a positive count reads all 50 entries and a count of
                ' 0 skips them.
                If antal_etabell_inverstyp_grundram(s) > 0 Then
                    einversetyp_etabell_grundram(j, s) = LineInput(1)
                End If
            Next
        Next

        For s As Integer = 1 To 14
            For j As Integer = 1 To 3
                For k As Integer = 1 To 8
                    antal_Etecken_inverstyp_tabell_grundram(s, j, k) = LineInput(1)
                Next
            Next
        Next
        ' The inverse counts repeat the layout of the sequence counts: 808 fixed lines, then a
        ' gated 100 per table, then 336 lines.
        For s As Integer = 0 To 100
            For j As Integer = 1 To 8
                antal_etabell_inverser_grundram(s, j) = LineInput(1)
            Next
        Next

        For s As Integer = 1 To 8
            antal_etabell_invers_grundram(s) = LineInput(1)
            For j As Integer = 1 To 100
                ' Any positive count reads all 100 entries; a count of 0 skips them.
                If antal_etabell_invers_grundram(s) > 0 Then
                    einverser_etabell_grundram(j, s) = LineInput(1)
                End If
            Next
        Next

        For s As Integer = 1 To 14
            For j As Integer = 1 To 3
                For k As Integer = 1 To 8
                    antal_Etecken_inverser_tabell_grundram(s, j, k) = LineInput(1)
                Next
            Next
        Next

        ' The uppkomst arrays use the same 162-line per-table layout as the other E-tecken blocks.
        For s As Integer = 1 To 8
            textbox_Etecken_uppkomst_grundram(s) = LineInput(1)
            For j As Integer = 0 To 14
                antal_Etecken_uppkomst_tal_grundram(j, s) = LineInput(1)
                For k As Integer = 1 To 3
                    antal_Etecken_uppkomst_tabell_grundram(j, k, s) = LineInput(1)
                Next
            Next
            For j As Integer = 0 To 100
                antal_Etecken_uppkomst_grundram(j, s) = LineInput(1)
            Next
        Next


        ' Clears every forced and group filter count and entry before reading. The reads below
        ' fill only the first antal_tvingat(s) and antal_grupp(s) entries of each row, so without
        ' this clearing, entries past those counts would keep values from whatever was loaded
        ' before.
        For s As Integer = 1 To 200
            antal_tvingat(s) = 0
            antal_grupp(s) = 0
            For j As Integer = 1 To 200
                aktivt_tvingatfilter(s, j) = 0
                aktivt_gruppfilter(s, j) = 0
            Next
        Next

        For s As Integer = 1 To 200
            For j As Integer = 1 To 200
                ' 200 × 200 = 40000 lines, one per cell, row by row.
                utgangsfilter(s, j) = LineInput(1)
            Next
        Next

        ' Each row reads two counts, then exactly that many entries. For example, antal_tvingat(5)
        ' = 2 and antal_grupp(5) = 1 take 2 + 2 + 1 = 5 lines for row 5. A count of 0 reads
        ' nothing for that list.
        For s As Integer = 1 To 200
            antal_tvingat(s) = LineInput(1)
            antal_grupp(s) = LineInput(1)
            For j As Integer = 1 To antal_tvingat(s)
                aktivt_tvingatfilter(s, j) = LineInput(1)
            Next
            For j As Integer = 1 To antal_grupp(s)
                aktivt_gruppfilter(s, j) = LineInput(1)
            Next
        Next

        ' Per row: three tecken lines, the group value for column 1 of utgangsfilter_grupp, then
        ' 15 values. That is 19 lines per row and 3800 for the block. Each of the six blocks that
        ' follow fills its own column of utgangsfilter_grupp, 1 to 6.
        For s As Integer = 1 To 200
            antalutips_utgangssystem_tecken(s, 1) = LineInput(1)
            antalutips_utgangssystem_tecken(s, 2) = LineInput(1)
            antalutips_utgangssystem_tecken(s, 3) = LineInput(1)
            utgangsfilter_grupp(s, 1) = LineInput(1)
            For j As Integer = 0 To 14
                antalutips_utgangssystem(s, j) = LineInput(1)
            Next
        Next

        ' Same shape as above plus one typning line after the group value, so 20 lines per row and
        ' 4000 for the block. This one fills column 2 of utgangsfilter_grupp.
        For s As Integer = 1 To 200
            antalfoljder_utgangssystem_tecken(s, 1) = LineInput(1)
            antalfoljder_utgangssystem_tecken(s, 2) = LineInput(1)
            antalfoljder_utgangssystem_tecken(s, 3) = LineInput(1)
            utgangsfilter_grupp(s, 2) = LineInput(1)
            antalfoljder_utgangssystem_typning(s) = LineInput(1)
            For j As Integer = 0 To 14
                antalfoljder_utgangssystem(s, j) = LineInput(1)
            Next
        Next

        For s As Integer = 1 To 200
            antallucka_utgangssystem_tecken(s, 1) = LineInput(1)
            antallucka_utgangssystem_tecken(s, 2) = LineInput(1)
            antallucka_utgangssystem_tecken(s, 3) = LineInput(1)
            utgangsfilter_grupp(s, 3) = LineInput(1)
            antallucka_utgangssystem_typning(s) = LineInput(1)
            For j As Integer = 0 To 14
                antallucka_utgangssystem(s, j) = LineInput(1)
            Next
        Next

        For s As Integer = 1 To 200
            antal_serie_ettor_singlar_utgangssystem(s, 1) = LineInput(1)
            antal_serie_ettor_singlar_utgangssystem(s, 2) = LineInput(1)
            antal_serie_ettor_singlar_utgangssystem(s, 3) = LineInput(1)
            utgangsfilter_grupp(s, 4) = LineInput(1)
            antal_serie_ettor_singlar_utgangssystem_typning(s) = LineInput(1)
            For j As Integer = 0 To 14
                antal_serie_ettor_singlar_utgangssystem(s, j) = LineInput(1)
            Next
        Next

        For s As Integer = 1 To 200
            antaldubbletter_utgangssystem_tecken(s, 1) = LineInput(1)
            antaldubbletter_utgangssystem_tecken(s, 2) = LineInput(1)
            antaldubbletter_utgangssystem_tecken(s, 3) = LineInput(1)
            utgangsfilter_grupp(s, 5) = LineInput(1)
            antaldubbletter_utgangssystem_typning(s) = LineInput(1)
            For j As Integer = 0 To 14
                antaldubbletter_utgangssystem(s, j) = LineInput(1)
            Next
        Next

        For s As Integer = 1 To 200
            antaltripplar_utgangssystem_tecken(s, 1) = LineInput(1)
            antaltripplar_utgangssystem_tecken(s, 2) = LineInput(1)
            antaltripplar_utgangssystem_tecken(s, 3) = LineInput(1)
            utgangsfilter_grupp(s, 6) = LineInput(1)
            antaltripplar_utgangssystem_typning(s) = LineInput(1)
            For j As Integer = 0 To 14
                antaltripplar_utgangssystem(s, j) = LineInput(1)
            Next
        Next

        ' Five lines for each of the 8 tables, 40 in all. textbox_antal_Etecken_grundram was
        ' already read in the earlier per-table block, and the value read here replaces that one.
        For s As Integer = 1 To 8
            textbox_Etecken_sekvenstyp_grundram(s) = LineInput(1)
            textbox_Etecken_sekvenser_grundram(s) = LineInput(1)
            textbox_inverstyp(s) = LineInput(1)
            textbox_inverser(s) = LineInput(1)
            textbox_antal_Etecken_grundram(s) = LineInput(1)
        Next


        ' Close begins closing this form, but the method keeps running, so all the refresh calls
        ' below still execute.
        Me.Close()
        ' The refresh routines run only after the last read, so each one works from the fully
        ' restored state and never from a half-loaded one.
        Ladda_utgangsfilter()

        Ladda_konverteringstabell()
        Ladda_antal_ettor_grundram()
        Ladda_antal_kryss_grundram()
        Ladda_antal_tvaor_grundram()
        Ladda_antal_ekt_grundram()
        Ladda_antal_ettor_ifoljd_grundram()
        Ladda_antal_kryss_ifoljd_grundram()
        Ladda_antal_tvaor_ifoljd_grundram()
        Ladda_antal_ekt_ifoljd_grundram()
        Ladda_antal_ettor_lucka_grundram()
        Ladda_antal_kryss_lucka_grundram()
        Ladda_antal_tvaor_lucka_grundram()
        Ladda_antal_ekt_lucka_grundram()
        Ladda_antal_ettor_singlar_grundram()
        Ladda_antal_kryss_singlar_grundram()
        Ladda_antal_tvaor_sinlar_grundram()
        Ladda_antal_1x2_singlar_grundram()
        Ladda_antal_ekt_singlar_grundram()
        Ladda_antal_ettor_dubletter_grundram()
        Ladda_antal_kryss_dubletter_grundram()
        Ladda_antal_tvaor_dubletter_grundram()
        Ladda_antal_1x2_dubletter_grundram()
        Ladda_antal_ekt_dubletter_grundram()
        Ladda_antal_ettor_tripplar_grundram()
        Ladda_antal_kryss_tripplar_grundram()
        Ladda_antal_tvaor_tripplar_grundram()
        Ladda_antal_1x2_tripplar_grundram()
        Ladda_antal_ekt_tripplar_grundram()
        Ladda_antal_sekvenstyp_grundram()
        Ladda_antal_sekvenser_grundram()
        Ladda_antal_inverstyp_grundram()
        Ladda_antal_inverstyper_grundram()
        Ladda_uppkomster_ettor_grundram()
        Ladda_uppkomster_kryss_grundram()
        Ladda_uppkomster_tvaor_grundram()
        Ladda_uppkomster_1x2_grundram()
        Ladda_uppkomster_ekt_grundram()
        Ladda_tkn2_grundram()
        Ladda_tkn3_grundram()
        Ladda_tkn4_grundram()
        Ladda_kombinationer()
        Ladda_sft_grundram()
        Ladda_fat_grundram()
        Ladda_e_poangsumma_grundram()
        Ladda_e_poangdiff_grundram()
        Ladda_e_tecken_grundram()
        Ladda_e_tecken_ifoljd_grundram()
        Ladda_e_tecken_avstand_grundram()
        Ladda_antal_1x2_dubletter_grundram()
        Ladda_e_sekvenstyp_grundram()
        Ladda_e_sekvenser_grundram()
        Ladda_e_inverstyp_grundram()
        Ladda_e_inverstyper_grundram()
        Ladda_e_uppkomst_grundram()
        Ladda_utips_utgangsram()
        Ladda_foljder_utgangsram()
        ' The Form3 views are refreshed after all the Ladda_ routines have run.
        Form3.Laddaform6()
        Form3.Laddaform18()
        Form40.Opacity = 100
        ' File number 1 stays open through all the refresh calls and is released only here, just
        ' before the confirmation.
        FileClose(1)
        ' The confirmation shows the typed name in upper case, so omg12 appears as OMG12.
        MsgBox("Spelfilen " & UCase(TextBox1.Text) & " har öppnats ", MsgBoxStyle.Exclamation, "Öppnad spelfil")
        Exit Sub
Fel:
        FileClose(1)
        MsgBox("Spelfilen " & UCase(TextBox1.Text) & " kunde inte öppnas (fel " & Err.Number & ")", MsgBoxStyle.Exclamation, "Öppnad spelfil")

    End Sub
End Class
