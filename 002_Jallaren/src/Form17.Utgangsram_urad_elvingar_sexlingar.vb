Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies every active forced filter in slot 105 to the surviving rows, one filter after
    ''' another. A row survives only if its number of eleven-hit runs against that filter's
    ''' reference system is marked allowed. It compacts the survivors in place in
    ''' filtreradenkelrad_usystem and shrinks antalet_kombinationer_utgangsram to match. Every other
    ''' method here does the same, so whichever runs later only sees the rows kept by earlier ones.
    ''' </summary>
    Sub Kontrollera_elvingar_serie_1x2_urad()
        'Här har jag lagt in ett filter
        Dim urvalda_summa As Single
        ' Hit pattern for one row: "X" where the row's sign is one the reference system holds at
        ' that position, "-" elsewhere. It is wrapped in extra dashes at both ends.
        Dim utvaldakombinationerpostext As String
        ' Run count for the current row, used directly as the second index into the allowed-count
        ' table. Being a Byte it holds 0 to 255.
        Dim antal As Byte
        ' Set to 1 when the current position produced an "X", so that a "-" is written only when
        ' none of the three sign checks matched.
        Dim ok As Byte
        ' With no active filters in this slot the loop body never runs: no rows are removed and no
        ' grid row is added. aktivt_tvingatfilter(105, m) gives the reference system number used
        ' for both utgangssystem and the allowed-count table.
        For m = 1 To antal_tvingat(105)
            urvalda_summa = 0
            ' The upper bound is read once when the loop starts. It is the survivor count left by
            ' the previous filter, so each filter tests only rows that passed all earlier ones.
            For i = 1 To antalet_kombinationer_utgangsram
                ' The leading dash lets a run that starts at the first position still be matched
                ' by the dash-bracketed pattern.
                utvaldakombinationerpostext = "-"
                antal = 0
                For p = 1 To spelobjekt
                    ok = 0
                    ' The third index of utgangssystem selects the sign, and the row's character
                    ' at position p must be "1", "2" or "3" in the same order. A row holds one
                    ' character per position, so at most one of the three checks can write an "X".
                    If utgangssystem(aktivt_tvingatfilter(105, m), p, 1) = True And Mid(filtreradenkelrad_usystem(i), p, 1) = "1" Then
                        utvaldakombinationerpostext &= "X"
                        ok = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(105, m), p, 2) = True And Mid(filtreradenkelrad_usystem(i), p, 1) = "2" Then
                        utvaldakombinationerpostext &= "X"
                        ok = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(105, m), p, 3) = True And Mid(filtreradenkelrad_usystem(i), p, 1) = "3" Then
                        utvaldakombinationerpostext &= "X"
                        ok = 1
                    End If
                    If ok = 0 Then
                        utvaldakombinationerpostext &= "-"
                    End If
                Next

                ' The trailing dash lets a run that ends at the last position be matched as well.
                utvaldakombinationerpostext &= "-"

                ' Because the pattern is dashed on both sides, only runs of exactly eleven hits
                ' match, never part of a longer run. For example, with 13 positions, hits at 1 to
                ' 11 and misses at 12 and 13, the string is "-XXXXXXXXXXX---": one match, so antal
                ' is 1. Hits at 1 to 12 give no match, since the twelfth X stands where the
                ' pattern needs a dash.
                antal += StrCount(utvaldakombinationerpostext, "-XXXXXXXXXXX-")

                ' The table holds True for each run count the user allows for this reference
                ' system. Any count that is False drops the row.
                If antal_serie_1x2_uradelvingar_utgangssystem(aktivt_tvingatfilter(105, m), antal) = True Then
                    urvalda_summa += 1
                    ' Kept rows are copied down in place. Because urvalda_summa never exceeds i, a
                    ' write never overwrites a row not yet read. For example, if rows 2 and 4 of 5
                    ' pass, row 2 moves to slot 1 and row 4 to slot 2. Slots beyond the new count
                    ' keep stale data.
                    filtreradenkelrad_usystem(urvalda_summa) = filtreradenkelrad_usystem(i)
                End If

            Next
            testade_utgangsrader += 1
            ' Int(10000 * x) / 100 truncates to two decimals. With 3 of 7 filters tested, 10000 *
            ' 3 / 7 = 4285.71, Int gives 4285, and the label shows 42.85 %.
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            ' The row just added is addressed as antalfilter - 1. This only works while the grid
            ' row count and antalfilter move together, starting from the same value.
            DataGridView2.Rows.Add()
            antalfilter += 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie elvingar 1X2 urad"
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(105, m)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = urvalda_summa '--- Antalet utvalda rader
            ' Percentage kept of the rows that entered this filter. It relies on
            ' antalet_kombinationer_utgangsram still holding the pre-filter count, which holds
            ' because it is only overwritten further down.
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(urvalda_summa * 10000 / antalet_kombinationer_utgangsram) / 100 '--- Antal utgångsrader i % Kolumn 3
            ' Removed rows are the difference between the rows that entered and the rows kept.
            ' Column 5 gives the same figure as a truncated percentage.
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - urvalda_summa '--- Antalet Orkade utgångsrader
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - urvalda_summa) / antalet_kombinationer_utgangsram) / 100 '--- Antal Orkade utgångsrader i % Kolumn 5
            ' Unlike columns 3 and 5, this percentage is measured against
            ' antalet_kombinationer_grundram_fast, so the column shows how much of that fixed
            ' total is still left.
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (urvalda_summa / antalet_kombinationer_grundram_fast)) / 100

            ' Shrinks the working row count to the survivors. The next filter, in this loop or in
            ' a later method, must not read the stale slots past it.
            antalet_kombinationer_utgangsram = urvalda_summa
            ' Lets the form repaint the label and grid between filters. It also handles any other
            ' pending window messages, so event handlers can run in the middle of this loop.
            My.Application.DoEvents()
        Next
    End Sub



    ''' <summary>
    ''' Same chained filtering as the eleven-run check, but for forced filter slot 104. It counts
    ''' runs of exactly ten hits and checks them against the tiolingar allowed-count table.
    ''' </summary>
    Sub Kontrollera_tiolingar_serie_1x2_urad()
        'Här har jag lagt in ett filter
        Dim urvalda_summa As Single
        Dim utvaldakombinationerpostext As String
        Dim antal As Byte
        Dim ok As Byte
        For m = 1 To antal_tvingat(104)
            urvalda_summa = 0
            ' Starts from whatever survivor count the filters run before this one left behind.
            For i = 1 To antalet_kombinationer_utgangsram
                utvaldakombinationerpostext = "-"
                antal = 0
                For p = 1 To spelobjekt
                    ok = 0
                    If utgangssystem(aktivt_tvingatfilter(104, m), p, 1) = True And Mid(filtreradenkelrad_usystem(i), p, 1) = "1" Then
                        utvaldakombinationerpostext &= "X"
                        ok = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(104, m), p, 2) = True And Mid(filtreradenkelrad_usystem(i), p, 1) = "2" Then
                        utvaldakombinationerpostext &= "X"
                        ok = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(104, m), p, 3) = True And Mid(filtreradenkelrad_usystem(i), p, 1) = "3" Then
                        utvaldakombinationerpostext &= "X"
                        ok = 1
                    End If
                    If ok = 0 Then
                        utvaldakombinationerpostext &= "-"
                    End If
                Next

                utvaldakombinationerpostext &= "-"

                ' For example, with 13 positions, hits at 2 to 11 and misses at 1, 12 and 13 give
                ' "--XXXXXXXXXX---": one match. A run of eleven gives none.
                antal += StrCount(utvaldakombinationerpostext, "-XXXXXXXXXX-")
                ' The row is kept only when its ten-run count is flagged True for this reference
                ' system.
                If antal_serie_1x2_uradtiolingar_utgangssystem(aktivt_tvingatfilter(104, m), antal) = True Then
                    urvalda_summa += 1
                    ' Same in-place compaction, safe because the write index never passes the read
                    ' index.
                    filtreradenkelrad_usystem(urvalda_summa) = filtreradenkelrad_usystem(i)
                End If

            Next
            testade_utgangsrader += 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter += 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie tiolingar 1X2 urad"
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(104, m)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = urvalda_summa '--- Antalet utvalda rader
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(urvalda_summa * 10000 / antalet_kombinationer_utgangsram) / 100 '--- Antal utgångsrader i % Kolumn 3
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - urvalda_summa '--- Antalet Orkade utgångsrader
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - urvalda_summa) / antalet_kombinationer_utgangsram) / 100 '--- Antal Orkade utgångsrader i % Kolumn 5
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (urvalda_summa / antalet_kombinationer_grundram_fast)) / 100

            ' The survivors become the input for the next slot-104 filter and for any later
            ' method.
            antalet_kombinationer_utgangsram = urvalda_summa
            My.Application.DoEvents()
        Next
    End Sub


    ''' <summary>
    ''' Chained filtering for forced filter slot 103, counting runs of exactly nine hits against the
    ''' niolingar allowed-count table.
    ''' </summary>
    Sub Kontrollera_niolingar_serie_1x2_urad()
        'Här har jag lagt in ett filter
        Dim urvalda_summa As Single
        Dim utvaldakombinationerpostext As String
        Dim antal As Byte
        Dim ok As Byte
        For m = 1 To antal_tvingat(103)
            urvalda_summa = 0
            For i = 1 To antalet_kombinationer_utgangsram
                utvaldakombinationerpostext = "-"
                antal = 0
                For p = 1 To spelobjekt
                    ok = 0
                    If utgangssystem(aktivt_tvingatfilter(103, m), p, 1) = True And Mid(filtreradenkelrad_usystem(i), p, 1) = "1" Then
                        utvaldakombinationerpostext &= "X"
                        ok = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(103, m), p, 2) = True And Mid(filtreradenkelrad_usystem(i), p, 1) = "2" Then
                        utvaldakombinationerpostext &= "X"
                        ok = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(103, m), p, 3) = True And Mid(filtreradenkelrad_usystem(i), p, 1) = "3" Then
                        utvaldakombinationerpostext &= "X"
                        ok = 1
                    End If
                    If ok = 0 Then
                        utvaldakombinationerpostext &= "-"
                    End If
                Next

                utvaldakombinationerpostext &= "-"

                ' A nine-X pattern between dashes rejects runs of ten or more. Several separate
                ' runs of nine can each add to antal when there are enough positions.
                antal += StrCount(utvaldakombinationerpostext, "-XXXXXXXXX-")
                If antal_serie_1x2_uradniolingar_utgangssystem(aktivt_tvingatfilter(103, m), antal) = True Then
                    urvalda_summa += 1
                    ' Survivors are packed toward the front of the shared row array.
                    filtreradenkelrad_usystem(urvalda_summa) = filtreradenkelrad_usystem(i)
                End If

            Next
            testade_utgangsrader += 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter += 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie niolingar 1X2 urad"
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(103, m)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = urvalda_summa '--- Antalet utvalda rader
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(urvalda_summa * 10000 / antalet_kombinationer_utgangsram) / 100 '--- Antal utgångsrader i % Kolumn 3
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - urvalda_summa '--- Antalet Orkade utgångsrader
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - urvalda_summa) / antalet_kombinationer_utgangsram) / 100 '--- Antal Orkade utgångsrader i % Kolumn 5
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (urvalda_summa / antalet_kombinationer_grundram_fast)) / 100

            ' Later filters see only the rows kept here.
            antalet_kombinationer_utgangsram = urvalda_summa
            My.Application.DoEvents()
        Next
    End Sub


    ''' <summary>
    ''' Chained filtering for forced filter slot 102, counting eight-hit runs. Unlike the other
    ''' checks, a per-system flag switches to a mode where positions never break a run.
    ''' </summary>
    Sub Kontrollera_attlingar_serie_1x2_urad()
        'Här har jag lagt in ett filter
        Dim urvalda_summa As Single
        Dim utvaldakombinationerpostext As String
        Dim antal As Byte
        Dim ok As Byte
        For m = 1 To antal_tvingat(102)
            urvalda_summa = 0
            For i = 1 To antalet_kombinationer_utgangsram
                utvaldakombinationerpostext = "-"
                antal = 0
                For p = 1 To spelobjekt
                    ok = 0
                    ' With the flag False, the hit string is built the same way as in the other
                    ' run checks.
                    If antal_serie_1x2_uradattlingar_utgangssystem_typning(aktivt_tvingatfilter(102, m)) = False Then
                        If utgangssystem(aktivt_tvingatfilter(102, m), p, 1) = True And Mid(filtreradenkelrad_usystem(i), p, 1) = "1" Then
                            utvaldakombinationerpostext &= "X"
                            ok = 1
                        End If
                        If utgangssystem(aktivt_tvingatfilter(102, m), p, 2) = True And Mid(filtreradenkelrad_usystem(i), p, 1) = "2" Then
                            utvaldakombinationerpostext &= "X"
                            ok = 1
                        End If
                        If utgangssystem(aktivt_tvingatfilter(102, m), p, 3) = True And Mid(filtreradenkelrad_usystem(i), p, 1) = "3" Then
                            utvaldakombinationerpostext &= "X"
                            ok = 1
                        End If
                        If ok = 0 Then
                            utvaldakombinationerpostext &= "-"
                        End If

                    Else
                        ' With the flag True, a position where the reference system holds no sign
                        ' writes nothing, and a position with signs but no match writes nothing as
                        ' well. No dash is ever written inside the loop.
                        If utgangssystem(aktivt_tvingatfilter(102, m), p, 1) = True Or
                        utgangssystem(aktivt_tvingatfilter(102, m), p, 2) = True Or
                        utgangssystem(aktivt_tvingatfilter(102, m), p, 3) = True Then
                            ' In this mode the string is just the hits between the two outer
                            ' dashes. For example, hits at 8 of 13 positions give "-XXXXXXXX-" and
                            ' antal is 1, while 7 or 9 hits give 0, wherever the hits lie.
                            If utgangssystem(aktivt_tvingatfilter(102, m), p, 1) = True And Mid(filtreradenkelrad_usystem(i), p, 1) = "1" Then
                                utvaldakombinationerpostext &= "X"
                            End If
                            If utgangssystem(aktivt_tvingatfilter(102, m), p, 2) = True And Mid(filtreradenkelrad_usystem(i), p, 1) = "2" Then
                                utvaldakombinationerpostext &= "X"
                            End If
                            If utgangssystem(aktivt_tvingatfilter(102, m), p, 3) = True And Mid(filtreradenkelrad_usystem(i), p, 1) = "3" Then
                                utvaldakombinationerpostext &= "X"
                            End If
                        End If
                    End If
                Next

                utvaldakombinationerpostext &= "-"

                ' The eight-X pattern is applied to whichever string the flag produced.
                antal += StrCount(utvaldakombinationerpostext, "-XXXXXXXX-")
                If antal_serie_1x2_uradattlingar_utgangssystem(aktivt_tvingatfilter(102, m), antal) = True Then
                    urvalda_summa += 1
                    filtreradenkelrad_usystem(urvalda_summa) = filtreradenkelrad_usystem(i)
                End If

            Next
            testade_utgangsrader += 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter += 1
            ' The label text here uses a capital U in "Urad", unlike the other rows' labels.
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie åttlingar 1X2 Urad"
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(102, m)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = urvalda_summa '--- Antalet utvalda rader
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(urvalda_summa * 10000 / antalet_kombinationer_utgangsram) / 100 '--- Antal utgångsrader i % Kolumn 3
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - urvalda_summa '--- Antalet Orkade utgångsrader
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - urvalda_summa) / antalet_kombinationer_utgangsram) / 100 '--- Antal Orkade utgångsrader i % Kolumn 5
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (urvalda_summa / antalet_kombinationer_grundram_fast)) / 100

            ' The survivor count is handed on to the next slot-102 filter and later methods.
            antalet_kombinationer_utgangsram = urvalda_summa
            My.Application.DoEvents()
        Next
    End Sub


    ''' <summary>
    ''' Chained filtering for forced filter slot 101, counting runs of exactly seven hits and
    ''' looking them up in the sjulingar allowed-count table.
    ''' </summary>
    Sub Kontrollera_sjulingar_serie_1x2_urad()
        'Här har jag lagt in ett filter
        Dim urvalda_summa As Single
        Dim utvaldakombinationerpostext As String
        Dim antal As Byte
        Dim ok As Byte
        For m = 1 To antal_tvingat(101)
            urvalda_summa = 0
            For i = 1 To antalet_kombinationer_utgangsram
                utvaldakombinationerpostext = "-"
                antal = 0
                For p = 1 To spelobjekt
                    ok = 0
                    If utgangssystem(aktivt_tvingatfilter(101, m), p, 1) = True And Mid(filtreradenkelrad_usystem(i), p, 1) = "1" Then
                        utvaldakombinationerpostext &= "X"
                        ok = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(101, m), p, 2) = True And Mid(filtreradenkelrad_usystem(i), p, 1) = "2" Then
                        utvaldakombinationerpostext &= "X"
                        ok = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(101, m), p, 3) = True And Mid(filtreradenkelrad_usystem(i), p, 1) = "3" Then
                        utvaldakombinationerpostext &= "X"
                        ok = 1
                    End If
                    If ok = 0 Then
                        utvaldakombinationerpostext &= "-"
                    End If
                Next

                utvaldakombinationerpostext &= "-"

                ' Seven X's between dashes, so both shorter and longer runs are ignored.
                antal += StrCount(utvaldakombinationerpostext, "-XXXXXXX-")
                If antal_serie_1x2_uradsjulingar_utgangssystem(aktivt_tvingatfilter(101, m), antal) = True Then
                    urvalda_summa += 1
                    filtreradenkelrad_usystem(urvalda_summa) = filtreradenkelrad_usystem(i)
                End If

            Next
            testade_utgangsrader += 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter += 1
            ' This label text ends with a space, unlike the other rows' labels.
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie sjulingar Urad "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(101, m)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = urvalda_summa '--- Antalet utvalda rader
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(urvalda_summa * 10000 / antalet_kombinationer_utgangsram) / 100 '--- Antal utgångsrader i % Kolumn 3
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - urvalda_summa '--- Antalet Orkade utgångsrader
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - urvalda_summa) / antalet_kombinationer_utgangsram) / 100 '--- Antal Orkade utgångsrader i % Kolumn 5
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (urvalda_summa / antalet_kombinationer_grundram_fast)) / 100

            ' Later filters start from this reduced count.
            antalet_kombinationer_utgangsram = urvalda_summa
            My.Application.DoEvents()
        Next
    End Sub


    ''' <summary>
    ''' Chained filtering for forced filter slot 100, counting runs of exactly six hits against the
    ''' sexlingar table. It has the shortest pattern of these checks.
    ''' </summary>
    Sub Kontrollera_sexlingar_serie_1x2_urad()
        'Här har jag lagt in ett filter
        Dim urvalda_summa As Single
        Dim utvaldakombinationerpostext As String
        Dim antal As Byte
        Dim ok As Byte
        For m = 1 To antal_tvingat(100)
            urvalda_summa = 0
            For i = 1 To antalet_kombinationer_utgangsram
                utvaldakombinationerpostext = "-"
                antal = 0
                For p = 1 To spelobjekt
                    ok = 0
                    If utgangssystem(aktivt_tvingatfilter(100, m), p, 1) = True And Mid(filtreradenkelrad_usystem(i), p, 1) = "1" Then
                        utvaldakombinationerpostext &= "X"
                        ok = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(100, m), p, 2) = True And Mid(filtreradenkelrad_usystem(i), p, 1) = "2" Then
                        utvaldakombinationerpostext &= "X"
                        ok = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(100, m), p, 3) = True And Mid(filtreradenkelrad_usystem(i), p, 1) = "3" Then
                        utvaldakombinationerpostext &= "X"
                        ok = 1
                    End If
                    If ok = 0 Then
                        utvaldakombinationerpostext &= "-"
                    End If
                Next

                utvaldakombinationerpostext &= "-"

                ' For example, with 13 positions, hits at 1 to 6 and 8 to 13 with a miss at 7 give
                ' "-XXXXXX-XXXXXX-". That holds two separate six-runs, so antal can reach 2 and
                ' the table entry for 2 decides the row.
                antal += StrCount(utvaldakombinationerpostext, "-XXXXXX-")
                ' Only counts flagged True for this reference system keep the row.
                If antal_serie_1x2_uradsexlingar_utgangssystem(aktivt_tvingatfilter(100, m), antal) = True Then
                    urvalda_summa += 1
                    filtreradenkelrad_usystem(urvalda_summa) = filtreradenkelrad_usystem(i)
                End If

            Next
            testade_utgangsrader += 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter += 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie sexlingar Urad"
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(100, m)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = urvalda_summa '--- Antalet utvalda rader
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(urvalda_summa * 10000 / antalet_kombinationer_utgangsram) / 100 '--- Antal utgångsrader i % Kolumn 3
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - urvalda_summa '--- Antalet Orkade utgångsrader
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - urvalda_summa) / antalet_kombinationer_utgangsram) / 100 '--- Antal Orkade utgångsrader i % Kolumn 5
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (urvalda_summa / antalet_kombinationer_grundram_fast)) / 100

            ' After the last slot-100 filter this count is the final number of surviving rows held
            ' at the front of filtreradenkelrad_usystem.
            antalet_kombinationer_utgangsram = urvalda_summa
            ' Pending window messages are handled here before the next filter starts.
            My.Application.DoEvents()
        Next
    End Sub

End Class
