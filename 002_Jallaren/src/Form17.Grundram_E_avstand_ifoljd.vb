Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps each row whose longest unbroken stretch of passing positions is accepted by
    ''' antal_Etecken_avstand_tal_grundram in slot 7. A position passes when its sign looks up a
    ''' False entry in antal_Etecken_avstand_grundram. Kept rows are packed to the front of
    ''' filtreradenkelrad, and the counts go to row 64 of both grids. antalet_kombinationer_grundram
    ''' then shrinks to the kept count, so a filter called after this one reads only the survivors.
    ''' </summary>
    Public Sub Filtrera_etecken_avstand_tal_grundram_g() 'GGGGGGGGGGGGGGGGGGGGGGGGGGGG
        Dim loop1 As Single
        Dim loop2 As Integer
        Dim faktor As Single
        Dim radantale As Single
        Dim antalet_ifoljd As Byte
        Dim max_antalet_ifoljd As Byte
        Dim kontrollsumma As Byte

        radantale = antalet_kombinationer_grundram
        ' faktor counts kept rows and also serves as the write index: each kept row goes to
        ' filtreradenkelrad(faktor) right after the increment, so survivors fill slots 1, 2, 3 and
        ' so on in their original order.
        faktor = 0

        For loop1 = 1 To radantale

            ' Both run counters are reset for every row, so a run never carries over from the end
            ' of one row into the start of the next.
            antalet_ifoljd = 0
            max_antalet_ifoljd = 0
            ' Positions are 1-based, as Mid$ expects. If a row is shorter than spelobjekt, the
            ' missing positions give an empty sign, which matches none of the three tests and so
            ' ends the current run.
            For loop2 = 1 To spelobjekt
                ' kontrollsumma starts at 0 at every position, so any sign other than 1, 2 or 3
                ' counts as a failing position.
                kontrollsumma = 0

                ' The position and the sign first pick an entry from
                ' antal_Etecken_avstand_tabell_grundram(position, sign, 7). That entry is then the
                ' index into antal_Etecken_avstand_grundram for slot 7. Only one of the three
                ' tests can match, because a position holds one character.
                If Mid$(filtreradenkelrad(loop1), loop2, 1) = "1" And antal_Etecken_avstand_grundram(antal_Etecken_avstand_tabell_grundram(loop2, 1, 7), 7) = False Then kontrollsumma = 1
                If Mid$(filtreradenkelrad(loop1), loop2, 1) = "2" And antal_Etecken_avstand_grundram(antal_Etecken_avstand_tabell_grundram(loop2, 2, 7), 7) = False Then kontrollsumma = 1
                If Mid$(filtreradenkelrad(loop1), loop2, 1) = "3" And antal_Etecken_avstand_grundram(antal_Etecken_avstand_tabell_grundram(loop2, 3, 7), 7) = False Then kontrollsumma = 1

                ' Trace: passes at positions 1 and 2, a fail at 3, then passes at 4, 5 and 6 give
                ' a counter of 1, 2, 0, 1, 2, 3, and the maximum ends at 3.
                If kontrollsumma = 1 Then 'fina raden
                    antalet_ifoljd = antalet_ifoljd + 1
                    If antalet_ifoljd > max_antalet_ifoljd Then max_antalet_ifoljd = antalet_ifoljd
                Else 'inte fina raden
                    ' The maximum was already raised on each increment above, so the reset is what
                    ' matters here: the next passing position starts a new run at 1.
                    If antalet_ifoljd > max_antalet_ifoljd Then max_antalet_ifoljd = antalet_ifoljd
                    antalet_ifoljd = 0
                End If

            Next

            ' max_antalet_ifoljd runs from 0, when no position passes, up to spelobjekt. It is
            ' used directly as the first index of antal_Etecken_avstand_tal_grundram, so that
            ' table must cover 0 through spelobjekt in slot 7.
            If antal_Etecken_avstand_tal_grundram(max_antalet_ifoljd, 7) = True Then
                faktor = faktor + 1
                ' Compacting in place works because faktor never exceeds loop1: each write lands
                ' on or behind the row being read, never on a row still to be checked. Example:
                ' keep rows 1 and 3 and drop row 2, and row 3 is copied into slot 2. Slots beyond
                ' the final faktor keep their old contents.
                filtreradenkelrad(faktor) = filtreradenkelrad(loop1)
            End If

        Next

        ' Columns hold the kept count (1), kept percent of this filter's input (2), removed count
        ' (3), removed percent (4) and kept percent of antalet_kombinationer_grundram_fast (5).
        DataGridView1.Rows(64).Cells(1).Value = faktor
        ' Int(10000 * x) / 100 cuts to two decimals instead of rounding. With 1234 kept of 5000
        ' the result is 24.68. With 1 of 3 it is 3333.33, cut to 3333, shown as 33.33. So columns
        ' 2 and 4 can add up to slightly under 100.
        DataGridView1.Rows(64).Cells(2).Value = Int(10000 * faktor / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(64).Cells(3).Value = antalet_kombinationer_grundram - faktor
        DataGridView1.Rows(64).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - faktor) / antalet_kombinationer_grundram) / 100
        ' The base is antalet_kombinationer_grundram_fast, which this method never changes, not
        ' this filter's input count. For example, 500 kept against a base of 10000 shows 5.
        DataGridView1.Rows(64).Cells(5).Value = Int(10000 * (faktor / antalet_kombinationer_grundram_fast)) / 100
        ' Form89's grid gets the same five values in the same row number, so both grids need
        ' matching row layouts with at least 66 rows.
        Form89.DataGridView1.Rows(64).Cells(1).Value = faktor
        Form89.DataGridView1.Rows(64).Cells(2).Value = Int(10000 * faktor / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(64).Cells(3).Value = antalet_kombinationer_grundram - faktor
        Form89.DataGridView1.Rows(64).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - faktor) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(64).Cells(5).Value = Int(10000 * (faktor / antalet_kombinationer_grundram_fast)) / 100
        ' This must stay after the percentage lines, which still need the input count. Once it is
        ' set, the next filter loops only over the packed survivors.
        antalet_kombinationer_grundram = faktor

        ' Lets queued window messages, such as the grid repaints, run before control returns to
        ' the caller.
        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Works the same way as the slot-7 filter above, but reads slot 8 of each table and reports in
    ''' row 65. A position still passes when antal_Etecken_avstand_grundram gives False.
    ''' </summary>
    Public Sub Filtrera_etecken_avstand_tal_grundram_h() 'HHHHHHHHHHHHHHHHHHHHHHHHHHHHHHH
        Dim loop1 As Single
        Dim loop2 As Integer
        Dim faktor As Single
        Dim radantale As Single
        Dim antalet_ifoljd As Byte
        Dim max_antalet_ifoljd As Byte
        Dim kontrollsumma As Byte

        radantale = antalet_kombinationer_grundram
        faktor = 0

        For loop1 = 1 To radantale

            antalet_ifoljd = 0
            max_antalet_ifoljd = 0
            For loop2 = 1 To spelobjekt
                kontrollsumma = 0

                ' The third index is 8 both in the lookup table and in the table it points into,
                ' so the two slots must be filled together.
                If Mid$(filtreradenkelrad(loop1), loop2, 1) = "1" And antal_Etecken_avstand_grundram(antal_Etecken_avstand_tabell_grundram(loop2, 1, 8), 8) = False Then kontrollsumma = 1
                If Mid$(filtreradenkelrad(loop1), loop2, 1) = "2" And antal_Etecken_avstand_grundram(antal_Etecken_avstand_tabell_grundram(loop2, 2, 8), 8) = False Then kontrollsumma = 1
                If Mid$(filtreradenkelrad(loop1), loop2, 1) = "3" And antal_Etecken_avstand_grundram(antal_Etecken_avstand_tabell_grundram(loop2, 3, 8), 8) = False Then kontrollsumma = 1

                ' Counts consecutive passing positions; the maximum seen so far is kept apart from
                ' the running count.
                If kontrollsumma = 1 Then 'fina raden
                    antalet_ifoljd = antalet_ifoljd + 1
                    If antalet_ifoljd > max_antalet_ifoljd Then max_antalet_ifoljd = antalet_ifoljd
                Else 'inte fina raden
                    If antalet_ifoljd > max_antalet_ifoljd Then max_antalet_ifoljd = antalet_ifoljd
                    antalet_ifoljd = 0
                End If

            Next

            ' Slot 8 of the length table decides acceptance. A row with no passing position is
            ' judged at index 0.
            If antal_Etecken_avstand_tal_grundram(max_antalet_ifoljd, 8) = True Then
                faktor = faktor + 1
                ' The write index never passes the read index, so no unread row is overwritten.
                filtreradenkelrad(faktor) = filtreradenkelrad(loop1)
            End If

        Next

        ' Row 65 of each grid belongs to this slot-8 filter.
        DataGridView1.Rows(65).Cells(1).Value = faktor
        DataGridView1.Rows(65).Cells(2).Value = Int(10000 * faktor / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(65).Cells(3).Value = antalet_kombinationer_grundram - faktor
        DataGridView1.Rows(65).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - faktor) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(65).Cells(5).Value = Int(10000 * (faktor / antalet_kombinationer_grundram_fast)) / 100
        Form89.DataGridView1.Rows(65).Cells(1).Value = faktor
        Form89.DataGridView1.Rows(65).Cells(2).Value = Int(10000 * faktor / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(65).Cells(3).Value = antalet_kombinationer_grundram - faktor
        Form89.DataGridView1.Rows(65).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - faktor) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(65).Cells(5).Value = Int(10000 * (faktor / antalet_kombinationer_grundram_fast)) / 100
        ' Later filters now see only the rows kept here.
        antalet_kombinationer_grundram = faktor

        ' Keeps the window responsive between chained filter calls.
        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Uses the ifoljd tables in slot 1 and reports in row 50. Here a position passes when
    ''' antal_Etecken_ifoljd_grundram gives True, the opposite sense from the two avstand filters
    ''' above.
    ''' </summary>
    Public Sub Filtrera_etecken_ifoljd_tal_grundram_a()
        Dim loop1 As Single
        Dim loop2 As Integer
        Dim faktor As Single
        Dim radantale As Single
        Dim antalet_ifoljd As Byte
        Dim max_antalet_ifoljd As Byte
        Dim kontrollsumma As Byte

        radantale = antalet_kombinationer_grundram
        faktor = 0

        For loop1 = 1 To radantale

            antalet_ifoljd = 0
            max_antalet_ifoljd = 0
            For loop2 = 1 To spelobjekt
                kontrollsumma = 0

                ' The position and sign select an index through
                ' antal_Etecken_ifoljd_tabell_grundram(position, sign, 1); the pass test then
                ' reads slot 1 of antal_Etecken_ifoljd_grundram.
                If Mid$(filtreradenkelrad(loop1), loop2, 1) = "1" And antal_Etecken_ifoljd_grundram(antal_Etecken_ifoljd_tabell_grundram(loop2, 1, 1), 1) = True Then kontrollsumma = 1
                If Mid$(filtreradenkelrad(loop1), loop2, 1) = "2" And antal_Etecken_ifoljd_grundram(antal_Etecken_ifoljd_tabell_grundram(loop2, 2, 1), 1) = True Then kontrollsumma = 1
                If Mid$(filtreradenkelrad(loop1), loop2, 1) = "3" And antal_Etecken_ifoljd_grundram(antal_Etecken_ifoljd_tabell_grundram(loop2, 3, 1), 1) = True Then kontrollsumma = 1

                If kontrollsumma = 1 Then 'fina raden
                    antalet_ifoljd = antalet_ifoljd + 1
                    If antalet_ifoljd > max_antalet_ifoljd Then max_antalet_ifoljd = antalet_ifoljd
                Else 'inte fina raden
                    ' Only the reset is needed here, since the maximum was raised on every
                    ' increment. The longest run found is the same as in the methods with the
                    ' extra check.
                    antalet_ifoljd = 0
                End If

            Next

            ' Acceptance reads slot 1 of antal_Etecken_ifoljd_tal_grundram at the longest-run
            ' length, from 0 up to spelobjekt.
            If antal_Etecken_ifoljd_tal_grundram(max_antalet_ifoljd, 1) = True Then
                faktor = faktor + 1
                ' Packs the kept row forward; slots after the final faktor keep their earlier
                ' contents.
                filtreradenkelrad(faktor) = filtreradenkelrad(loop1)
            End If

        Next

        DataGridView1.Rows(50).Cells(1).Value = faktor
        DataGridView1.Rows(50).Cells(2).Value = Int(10000 * faktor / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(50).Cells(3).Value = antalet_kombinationer_grundram - faktor
        DataGridView1.Rows(50).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - faktor) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(50).Cells(5).Value = Int(10000 * (faktor / antalet_kombinationer_grundram_fast)) / 100
        Form89.DataGridView1.Rows(50).Cells(1).Value = faktor
        Form89.DataGridView1.Rows(50).Cells(2).Value = Int(10000 * faktor / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(50).Cells(3).Value = antalet_kombinationer_grundram - faktor
        Form89.DataGridView1.Rows(50).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - faktor) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(50).Cells(5).Value = Int(10000 * (faktor / antalet_kombinationer_grundram_fast)) / 100
        ' Reduces the count only after both grids have their percentages.
        antalet_kombinationer_grundram = faktor

        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Same run-length filter on the ifoljd tables in slot 2, reporting in row 51.
    ''' </summary>
    Public Sub Filtrera_etecken_ifoljd_tal_grundram_b()
        Dim loop1 As Single
        Dim loop2 As Integer
        Dim faktor As Single
        Dim radantale As Single
        Dim antalet_ifoljd As Byte
        Dim max_antalet_ifoljd As Byte
        Dim kontrollsumma As Byte

        radantale = antalet_kombinationer_grundram
        faktor = 0

        For loop1 = 1 To radantale

            antalet_ifoljd = 0
            max_antalet_ifoljd = 0
            For loop2 = 1 To spelobjekt
                kontrollsumma = 0

                If Mid$(filtreradenkelrad(loop1), loop2, 1) = "1" And antal_Etecken_ifoljd_grundram(antal_Etecken_ifoljd_tabell_grundram(loop2, 1, 2), 2) = True Then kontrollsumma = 1
                If Mid$(filtreradenkelrad(loop1), loop2, 1) = "2" And antal_Etecken_ifoljd_grundram(antal_Etecken_ifoljd_tabell_grundram(loop2, 2, 2), 2) = True Then kontrollsumma = 1
                If Mid$(filtreradenkelrad(loop1), loop2, 1) = "3" And antal_Etecken_ifoljd_grundram(antal_Etecken_ifoljd_tabell_grundram(loop2, 3, 2), 2) = True Then kontrollsumma = 1

                If kontrollsumma = 1 Then 'fina raden
                    antalet_ifoljd = antalet_ifoljd + 1
                    If antalet_ifoljd > max_antalet_ifoljd Then max_antalet_ifoljd = antalet_ifoljd
                Else 'inte fina raden
                    If antalet_ifoljd > max_antalet_ifoljd Then max_antalet_ifoljd = antalet_ifoljd
                    antalet_ifoljd = 0
                End If

            Next

            ' A row is kept only when its longest passing stretch is a length marked True in slot
            ' 2.
            If antal_Etecken_ifoljd_tal_grundram(max_antalet_ifoljd, 2) = True Then
                faktor = faktor + 1
                filtreradenkelrad(faktor) = filtreradenkelrad(loop1)
            End If

        Next

        DataGridView1.Rows(51).Cells(1).Value = faktor
        ' Example: 300 kept of 400 gives 7500, so column 2 shows 75 and column 4 shows 25.
        DataGridView1.Rows(51).Cells(2).Value = Int(10000 * faktor / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(51).Cells(3).Value = antalet_kombinationer_grundram - faktor
        DataGridView1.Rows(51).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - faktor) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(51).Cells(5).Value = Int(10000 * (faktor / antalet_kombinationer_grundram_fast)) / 100
        Form89.DataGridView1.Rows(51).Cells(1).Value = faktor
        Form89.DataGridView1.Rows(51).Cells(2).Value = Int(10000 * faktor / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(51).Cells(3).Value = antalet_kombinationer_grundram - faktor
        Form89.DataGridView1.Rows(51).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - faktor) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(51).Cells(5).Value = Int(10000 * (faktor / antalet_kombinationer_grundram_fast)) / 100
        ' The next filter's loop bound and percentages start from this reduced count.
        antalet_kombinationer_grundram = faktor

        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Same run-length filter on the ifoljd tables in slot 3, reporting in row 52.
    ''' </summary>
    Public Sub Filtrera_etecken_ifoljd_tal_grundram_c()
        Dim loop1 As Single
        Dim loop2 As Integer
        Dim faktor As Single
        Dim radantale As Single
        Dim antalet_ifoljd As Byte
        Dim max_antalet_ifoljd As Byte
        Dim kontrollsumma As Byte

        radantale = antalet_kombinationer_grundram
        faktor = 0

        For loop1 = 1 To radantale

            antalet_ifoljd = 0
            max_antalet_ifoljd = 0
            For loop2 = 1 To spelobjekt
                kontrollsumma = 0

                ' Slot 3 applies at both levels of the nested lookup; a position passes when the
                ' result is True.
                If Mid$(filtreradenkelrad(loop1), loop2, 1) = "1" And antal_Etecken_ifoljd_grundram(antal_Etecken_ifoljd_tabell_grundram(loop2, 1, 3), 3) = True Then kontrollsumma = 1
                If Mid$(filtreradenkelrad(loop1), loop2, 1) = "2" And antal_Etecken_ifoljd_grundram(antal_Etecken_ifoljd_tabell_grundram(loop2, 2, 3), 3) = True Then kontrollsumma = 1
                If Mid$(filtreradenkelrad(loop1), loop2, 1) = "3" And antal_Etecken_ifoljd_grundram(antal_Etecken_ifoljd_tabell_grundram(loop2, 3, 3), 3) = True Then kontrollsumma = 1

                If kontrollsumma = 1 Then 'fina raden
                    antalet_ifoljd = antalet_ifoljd + 1
                    If antalet_ifoljd > max_antalet_ifoljd Then max_antalet_ifoljd = antalet_ifoljd
                Else 'inte fina raden
                    If antalet_ifoljd > max_antalet_ifoljd Then max_antalet_ifoljd = antalet_ifoljd
                    antalet_ifoljd = 0
                End If

            Next

            ' Longest run 0 means no position passed. Whether such a row is kept depends only on
            ' slot 3 at index 0.
            If antal_Etecken_ifoljd_tal_grundram(max_antalet_ifoljd, 3) = True Then
                faktor = faktor + 1
                filtreradenkelrad(faktor) = filtreradenkelrad(loop1)
            End If

        Next

        ' Row 52 of each grid belongs to the slot-3 filter.
        DataGridView1.Rows(52).Cells(1).Value = faktor
        DataGridView1.Rows(52).Cells(2).Value = Int(10000 * faktor / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(52).Cells(3).Value = antalet_kombinationer_grundram - faktor
        DataGridView1.Rows(52).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - faktor) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(52).Cells(5).Value = Int(10000 * (faktor / antalet_kombinationer_grundram_fast)) / 100
        Form89.DataGridView1.Rows(52).Cells(1).Value = faktor
        Form89.DataGridView1.Rows(52).Cells(2).Value = Int(10000 * faktor / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(52).Cells(3).Value = antalet_kombinationer_grundram - faktor
        Form89.DataGridView1.Rows(52).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - faktor) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(52).Cells(5).Value = Int(10000 * (faktor / antalet_kombinationer_grundram_fast)) / 100
        ' From here on, only the first faktor slots of filtreradenkelrad hold current rows.
        antalet_kombinationer_grundram = faktor

        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Same run-length filter on the ifoljd tables in slot 4, reporting in row 53.
    ''' </summary>
    Public Sub Filtrera_etecken_ifoljd_tal_grundram_d()
        Dim loop1 As Single
        Dim loop2 As Integer
        Dim faktor As Single
        Dim radantale As Single
        Dim antalet_ifoljd As Byte
        Dim max_antalet_ifoljd As Byte
        Dim kontrollsumma As Byte

        radantale = antalet_kombinationer_grundram
        faktor = 0

        For loop1 = 1 To radantale

            antalet_ifoljd = 0
            max_antalet_ifoljd = 0
            For loop2 = 1 To spelobjekt
                kontrollsumma = 0

                ' The position and sign pick the entry from slot 4, and a True result extends the
                ' current run.
                If Mid$(filtreradenkelrad(loop1), loop2, 1) = "1" And antal_Etecken_ifoljd_grundram(antal_Etecken_ifoljd_tabell_grundram(loop2, 1, 4), 4) = True Then kontrollsumma = 1
                If Mid$(filtreradenkelrad(loop1), loop2, 1) = "2" And antal_Etecken_ifoljd_grundram(antal_Etecken_ifoljd_tabell_grundram(loop2, 2, 4), 4) = True Then kontrollsumma = 1
                If Mid$(filtreradenkelrad(loop1), loop2, 1) = "3" And antal_Etecken_ifoljd_grundram(antal_Etecken_ifoljd_tabell_grundram(loop2, 3, 4), 4) = True Then kontrollsumma = 1

                If kontrollsumma = 1 Then 'fina raden
                    antalet_ifoljd = antalet_ifoljd + 1
                    If antalet_ifoljd > max_antalet_ifoljd Then max_antalet_ifoljd = antalet_ifoljd
                Else 'inte fina raden
                    If antalet_ifoljd > max_antalet_ifoljd Then max_antalet_ifoljd = antalet_ifoljd
                    antalet_ifoljd = 0
                End If

            Next

            ' Slot 4 of antal_Etecken_ifoljd_tal_grundram decides acceptance from the longest run.
            If antal_Etecken_ifoljd_tal_grundram(max_antalet_ifoljd, 4) = True Then
                faktor = faktor + 1
                filtreradenkelrad(faktor) = filtreradenkelrad(loop1)
            End If

        Next

        ' Kept and removed counts in columns 1 and 3 always add up to this filter's input count.
        DataGridView1.Rows(53).Cells(1).Value = faktor
        DataGridView1.Rows(53).Cells(2).Value = Int(10000 * faktor / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(53).Cells(3).Value = antalet_kombinationer_grundram - faktor
        DataGridView1.Rows(53).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - faktor) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(53).Cells(5).Value = Int(10000 * (faktor / antalet_kombinationer_grundram_fast)) / 100
        Form89.DataGridView1.Rows(53).Cells(1).Value = faktor
        Form89.DataGridView1.Rows(53).Cells(2).Value = Int(10000 * faktor / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(53).Cells(3).Value = antalet_kombinationer_grundram - faktor
        Form89.DataGridView1.Rows(53).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - faktor) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(53).Cells(5).Value = Int(10000 * (faktor / antalet_kombinationer_grundram_fast)) / 100
        ' Replaces the input count only after row 53 of both grids is filled.
        antalet_kombinationer_grundram = faktor

        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Same run-length filter on the ifoljd tables in slot 5, reporting in row 54.
    ''' </summary>
    Public Sub Filtrera_etecken_ifoljd_tal_grundram_e()
        Dim loop1 As Single
        Dim loop2 As Integer
        Dim faktor As Single
        Dim radantale As Single
        Dim antalet_ifoljd As Byte
        Dim max_antalet_ifoljd As Byte
        Dim kontrollsumma As Byte

        radantale = antalet_kombinationer_grundram
        faktor = 0

        For loop1 = 1 To radantale

            antalet_ifoljd = 0
            max_antalet_ifoljd = 0
            For loop2 = 1 To spelobjekt
                kontrollsumma = 0

                ' Slot 5 selects both the lookup entry and the pass table; only a True result
                ' counts as passing.
                If Mid$(filtreradenkelrad(loop1), loop2, 1) = "1" And antal_Etecken_ifoljd_grundram(antal_Etecken_ifoljd_tabell_grundram(loop2, 1, 5), 5) = True Then kontrollsumma = 1
                If Mid$(filtreradenkelrad(loop1), loop2, 1) = "2" And antal_Etecken_ifoljd_grundram(antal_Etecken_ifoljd_tabell_grundram(loop2, 2, 5), 5) = True Then kontrollsumma = 1
                If Mid$(filtreradenkelrad(loop1), loop2, 1) = "3" And antal_Etecken_ifoljd_grundram(antal_Etecken_ifoljd_tabell_grundram(loop2, 3, 5), 5) = True Then kontrollsumma = 1

                If kontrollsumma = 1 Then 'fina raden
                    antalet_ifoljd = antalet_ifoljd + 1
                    If antalet_ifoljd > max_antalet_ifoljd Then max_antalet_ifoljd = antalet_ifoljd
                Else 'inte fina raden
                    If antalet_ifoljd > max_antalet_ifoljd Then max_antalet_ifoljd = antalet_ifoljd
                    antalet_ifoljd = 0
                End If

            Next

            ' A row survives when slot 5 marks its longest-run length as True.
            If antal_Etecken_ifoljd_tal_grundram(max_antalet_ifoljd, 5) = True Then
                faktor = faktor + 1
                filtreradenkelrad(faktor) = filtreradenkelrad(loop1)
            End If

        Next

        ' Row 54 of each grid belongs to the slot-5 filter.
        DataGridView1.Rows(54).Cells(1).Value = faktor
        DataGridView1.Rows(54).Cells(2).Value = Int(10000 * faktor / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(54).Cells(3).Value = antalet_kombinationer_grundram - faktor
        DataGridView1.Rows(54).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - faktor) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(54).Cells(5).Value = Int(10000 * (faktor / antalet_kombinationer_grundram_fast)) / 100
        Form89.DataGridView1.Rows(54).Cells(1).Value = faktor
        Form89.DataGridView1.Rows(54).Cells(2).Value = Int(10000 * faktor / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(54).Cells(3).Value = antalet_kombinationer_grundram - faktor
        Form89.DataGridView1.Rows(54).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - faktor) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(54).Cells(5).Value = Int(10000 * (faktor / antalet_kombinationer_grundram_fast)) / 100
        ' The shrunken count is what any later filter loops over and divides by.
        antalet_kombinationer_grundram = faktor

        ' Gives the form a chance to repaint the updated grids.
        My.Application.DoEvents()
    End Sub
End Class
