Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps a row when the total number of runs of exactly three equal outcomes (1, 2 or 3),
    ''' summed over all three outcomes, is selected in antal_1x2_tripplar_grundram. Kept rows are
    ''' packed to the front of filtreradenkelrad, and the combination count shrinks to match.
    ''' </summary>
    Sub Filtrera_antal_1x2_tripplar_grundram() 'gör 
        Dim i As Single = 0
        Dim k As String
        Dim t As String
        Dim r As String
        Dim g1, g2, g3 As Byte
        Dim x As Byte
        Dim ts As Single
        Dim ss As Single
        ' ss takes the count before filtering, so the loop visits every row present on entry even
        ' though the count is replaced at the end.
        ss = antalet_kombinationer_grundram

        i = 1

        ' Counters are Single, which holds whole numbers exactly only up to 16,777,216; they are
        ' used directly as array indexes.
        Do Until i > ss

            x = 0

            ' The added dashes give runs at the very start and end of the row a bounding dash, so
            ' they can match the dash-delimited patterns. The StrRep calls that follow are meant
            ' to leave only the 1s in k.
            k = "-" + filtreradenkelrad(i) + "-"
            XAPI2000.StrRep("2", "-", k)
            XAPI2000.StrRep("3", "-", k)
            XAPI2000.StrRep("4", "-", k)

            ' With the 1s bounded by dashes, "-111-" matches runs of exactly three 1s; a run of
            ' four does not match. The t and r copies below repeat this for 2 and 3.
            g1 = XAPI2000.StrCount(k, "-111-")

            t = "-" + filtreradenkelrad(i) + "-"
            XAPI2000.StrRep("1", "-", t)
            XAPI2000.StrRep("3", "-", t)
            XAPI2000.StrRep("4", "-", t)

            g2 = XAPI2000.StrCount(t, "-222-")

            r = "-" + filtreradenkelrad(i) + "-"
            XAPI2000.StrRep("1", "-", r)
            XAPI2000.StrRep("2", "-", r)
            XAPI2000.StrRep("4", "-", r)

            g3 = XAPI2000.StrCount(r, "-333-")

            ' Counts are summed, so for example two runs of 1s plus one run of 3s gives x = 3, and
            ' only entry 3 of the selection decides.
            x = g1 + g2 + g3


            If antal_1x2_tripplar_grundram(x) Then

                ts += 1

                ' ts never exceeds i, because it grows at most once per row read, so a kept row is
                ' copied over a slot that has already been read. Slots after the final ts keep
                ' stale rows, and later passes ignore them because the count is cut to ts.
                filtreradenkelrad(ts) = filtreradenkelrad(i)

            End If

            i = i + 1
        Loop

        ' Columns: 1 kept count, 2 kept percent of this pass's input, 3 removed count, 4 removed
        ' percent, 5 kept percent of antalet_kombinationer_grundram_fast.
        DataGridView1.Rows(25).Cells(1).Value = ts

        ' Int truncates to two decimals: 1234 kept of 5000 gives 10000*1234/5000 = 2468, and
        ' 2468/100 = 24.68.
        DataGridView1.Rows(25).Cells(2).Value = Int(10000 * ts / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(25).Cells(3).Value = antalet_kombinationer_grundram - ts
        DataGridView1.Rows(25).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - ts) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(25).Cells(5).Value = Int(10000 * (ts / antalet_kombinationer_grundram_fast)) / 100

        ' The same figures are mirrored into Form89's grid at the same row index.
        Form89.DataGridView1.Rows(25).Cells(1).Value = ts
        Form89.DataGridView1.Rows(25).Cells(2).Value = Int(10000 * ts / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(25).Cells(3).Value = antalet_kombinationer_grundram - ts
        Form89.DataGridView1.Rows(25).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - ts) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(25).Cells(5).Value = Int(10000 * (ts / antalet_kombinationer_grundram_fast)) / 100

        ' This must come after the grid writes, because those percentages divide by the pre-filter
        ' count.
        antalet_kombinationer_grundram = ts

        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Like the 1x2 triples filter, but the three per-outcome counts are tested separately against
    ''' antal_ekt_tripplar_grundram. The row is kept if any one of them is selected, and its results
    ''' go to grid row 26.
    ''' </summary>
    Sub Filtrera_antal_ekt_tripplar_grundram()
        'gör
        Dim k As String, t As String
        Dim r As String
        Dim g1, g2, g3 As Byte
        Dim ts As Single
        Dim ss As Single
        ss = antalet_kombinationer_grundram

        Dim i As Single = 1
Do Until i > ss
    ' The "= 0" initializer resets the flag for every row; without it, a local declared inside a
    ' VB loop keeps the previous iteration's value.
    Dim x As Byte = 0
            k = "-" + filtreradenkelrad(i) + "-"
            XAPI2000.StrRep("2", "-", k)
            XAPI2000.StrRep("3", "-", k)
            XAPI2000.StrRep("4", "-", k)

            g1 = XAPI2000.StrCount(k, "-111-")

        t = "-" + filtreradenkelrad(i) + "-"
        XAPI2000.StrRep("1", "-", t)
        XAPI2000.StrRep("3", "-", t)
        XAPI2000.StrRep("4", "-", t)

        g2 = XAPI2000.StrCount(t, "-222-")

        r = "-" + filtreradenkelrad(i) + "-"
        XAPI2000.StrRep("1", "-", r)
        XAPI2000.StrRep("2", "-", r)
        XAPI2000.StrRep("4", "-", r)

        g3 = XAPI2000.StrCount(r, "-333-")

        ' This is an OR across outcomes: with g1 = 2, g2 = 0 and g3 = 1, the row is kept if entry
        ' 2, 0 or 1 is selected. An outcome with no triple runs therefore tests entry 0.
        If antal_ekt_tripplar_grundram(g1) Then x = 1
        If antal_ekt_tripplar_grundram(g2) Then x = 1
        If antal_ekt_tripplar_grundram(g3) Then x = 1

        If x = 1 Then

                ts += 1

                filtreradenkelrad(ts) = filtreradenkelrad(i)

            End If

            i = i + 1
    Loop
        DataGridView1.Rows(26).Cells(1).Value = ts

        DataGridView1.Rows(26).Cells(2).Value = Int(10000 * ts / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(26).Cells(3).Value = antalet_kombinationer_grundram - ts
        DataGridView1.Rows(26).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - ts) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(26).Cells(5).Value = Int(10000 * (ts / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(26).Cells(1).Value = ts
        Form89.DataGridView1.Rows(26).Cells(2).Value = Int(10000 * ts / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(26).Cells(3).Value = antalet_kombinationer_grundram - ts
        Form89.DataGridView1.Rows(26).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - ts) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(26).Cells(5).Value = Int(10000 * (ts / antalet_kombinationer_grundram_fast)) / 100

        antalet_kombinationer_grundram = ts

        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Per-outcome version of the doubles filter: a row is kept when the count of runs of exactly
    ''' two for 1, 2 or 3 is selected in antal_ekt_dubletter_grundram. Results go to grid row 21.
    ''' </summary>
    Sub Filtrera_antal_ekt_dubletter_grundram()
        'gör
        Dim k As String
        Dim t As String
        Dim r As String
        Dim g1, g2, g3 As Byte
        Dim ts As Single
        Dim ss As Single
        ss = antalet_kombinationer_grundram

        Dim i As Single = 1
Do Until i > ss
    Dim x As Byte = 0

            k = "-" + filtreradenkelrad(i) + "-"
            XAPI2000.StrRep("2", "-", k)
            XAPI2000.StrRep("3", "-", k)
            XAPI2000.StrRep("4", "-", k)

            ' "-11-" only matches a pair with dashes on both sides, so runs of three or more 1s
            ' are not counted as doubles.
            g1 = XAPI2000.StrCount(k, "-11-")

        t = "-" + filtreradenkelrad(i) + "-"
        XAPI2000.StrRep("1", "-", t)
        XAPI2000.StrRep("3", "-", t)
        XAPI2000.StrRep("4", "-", t)

        g2 = XAPI2000.StrCount(t, "-22-")

        r = "-" + filtreradenkelrad(i) + "-"
        XAPI2000.StrRep("1", "-", r)
        XAPI2000.StrRep("2", "-", r)
        XAPI2000.StrRep("4", "-", r)

        g3 = XAPI2000.StrCount(r, "-33-")

        If antal_ekt_dubletter_grundram(g1) Then x = 1
        If antal_ekt_dubletter_grundram(g2) Then x = 1
        If antal_ekt_dubletter_grundram(g3) Then x = 1

        If x = 1 Then

                ts += 1

                filtreradenkelrad(ts) = filtreradenkelrad(i)

            End If

            i = i + 1
    Loop
        ' Row 21 holds the per-outcome doubles figures, in the same column layout as the other
        ' filters.
        DataGridView1.Rows(21).Cells(1).Value = ts

        DataGridView1.Rows(21).Cells(2).Value = Int(10000 * ts / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(21).Cells(3).Value = antalet_kombinationer_grundram - ts
        DataGridView1.Rows(21).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - ts) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(21).Cells(5).Value = Int(10000 * (ts / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(21).Cells(1).Value = ts
        Form89.DataGridView1.Rows(21).Cells(2).Value = Int(10000 * ts / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(21).Cells(3).Value = antalet_kombinationer_grundram - ts
        Form89.DataGridView1.Rows(21).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - ts) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(21).Cells(5).Value = Int(10000 * (ts / antalet_kombinationer_grundram_fast)) / 100

        antalet_kombinationer_grundram = ts

        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Keeps a row when the summed number of runs of exactly two equal outcomes across 1, 2 and 3
    ''' is selected in antal_1x2_dubletter_grundram. Results go to grid row 20.
    ''' </summary>
    Sub Filtrera_antal_1x2_dubletter_grundram() 'gör 
        Dim i As Single = 0
        Dim k As String
        Dim t As String
        Dim r As String
        Dim g1, g2, g3 As Byte
        Dim x As Byte
        Dim ts As Single
        Dim ss As Single
        ss = antalet_kombinationer_grundram

        i = 1

        Do Until i > ss

            x = 0

            k = "-" + filtreradenkelrad(i) + "-"
            XAPI2000.StrRep("2", "-", k)
            XAPI2000.StrRep("3", "-", k)
            XAPI2000.StrRep("4", "-", k)

            g1 = XAPI2000.StrCount(k, "-11-")

            t = "-" + filtreradenkelrad(i) + "-"
            XAPI2000.StrRep("1", "-", t)
            XAPI2000.StrRep("3", "-", t)
            XAPI2000.StrRep("4", "-", t)

            g2 = XAPI2000.StrCount(t, "-22-")

            r = "-" + filtreradenkelrad(i) + "-"
            XAPI2000.StrRep("1", "-", r)
            XAPI2000.StrRep("2", "-", r)
            XAPI2000.StrRep("4", "-", r)

            g3 = XAPI2000.StrCount(r, "-33-")

            ' For example, one pair of 1s, two pairs of 2s and no pair of 3s give x = 3.
            x = g1 + g2 + g3


            If antal_1x2_dubletter_grundram(x) Then

                ts += 1

                filtreradenkelrad(ts) = filtreradenkelrad(i)

            End If

            i = i + 1
        Loop

        ' Row 20 holds the summed-doubles figures.
        DataGridView1.Rows(20).Cells(1).Value = ts

        DataGridView1.Rows(20).Cells(2).Value = Int(10000 * ts / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(20).Cells(3).Value = antalet_kombinationer_grundram - ts
        DataGridView1.Rows(20).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - ts) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(20).Cells(5).Value = Int(10000 * (ts / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(20).Cells(1).Value = ts
        Form89.DataGridView1.Rows(20).Cells(2).Value = Int(10000 * ts / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(20).Cells(3).Value = antalet_kombinationer_grundram - ts
        Form89.DataGridView1.Rows(20).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - ts) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(20).Cells(5).Value = Int(10000 * (ts / antalet_kombinationer_grundram_fast)) / 100

        antalet_kombinationer_grundram = ts

        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Keeps a row when the summed number of isolated single outcomes (runs of length one) across
    ''' 1, 2 and 3 is selected in antal_1x2_singlar_grundram. Results go to grid row 15.
    ''' </summary>
    Sub Filtrera_antal1x2_singlar_grundram() 'gör 
        Dim i As Single = 0
        Dim k As String
        Dim t As String
        Dim r As String
        Dim g1, g2, g3 As Byte
        Dim x As Byte
        Dim ts As Single
        Dim ss As Single
        ss = antalet_kombinationer_grundram

        i = 1

        Do Until i > ss

            x = 0
            k = "-" + filtreradenkelrad(i) + "-"
            XAPI2000.StrRep("2", "-", k)
            XAPI2000.StrRep("3", "-", k)
            XAPI2000.StrRep("4", "-", k)

            ' "-1-" matches a 1 with a dash on both sides, meaning a run of length one. A 1 inside
            ' a longer run of 1s does not match.
            g1 = XAPI2000.StrCount(k, "-1-")

            t = "-" + filtreradenkelrad(i) + "-"
            XAPI2000.StrRep("1", "-", t)
            XAPI2000.StrRep("3", "-", t)
            XAPI2000.StrRep("4", "-", t)

            g2 = XAPI2000.StrCount(t, "-2-")

            r = "-" + filtreradenkelrad(i) + "-"
            XAPI2000.StrRep("1", "-", r)
            XAPI2000.StrRep("2", "-", r)
            XAPI2000.StrRep("4", "-", r)

            g3 = XAPI2000.StrCount(r, "-3-")

            x = g1 + g2 + g3


            If antal_1x2_singlar_grundram(x) Then

                ts += 1

                filtreradenkelrad(ts) = filtreradenkelrad(i)

            End If

            i = i + 1
        Loop

        ' Row 15 holds the summed-singles figures.
        DataGridView1.Rows(15).Cells(1).Value = ts

        DataGridView1.Rows(15).Cells(2).Value = Int(10000 * ts / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(15).Cells(3).Value = antalet_kombinationer_grundram - ts
        DataGridView1.Rows(15).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - ts) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(15).Cells(5).Value = Int(10000 * (ts / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(15).Cells(1).Value = ts
        Form89.DataGridView1.Rows(15).Cells(2).Value = Int(10000 * ts / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(15).Cells(3).Value = antalet_kombinationer_grundram - ts
        Form89.DataGridView1.Rows(15).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - ts) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(15).Cells(5).Value = Int(10000 * (ts / antalet_kombinationer_grundram_fast)) / 100

        antalet_kombinationer_grundram = ts

        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Per-outcome version of the singles filter: a row is kept if the isolated-run count for any
    ''' one outcome is selected in antal_ekt_singlar_grundram. Results go to grid row 16.
    ''' </summary>
    Sub Filtrera_antalekt_singlar_grundram()
        'gör
        Dim k As String
        Dim t As String
        Dim r As String
        Dim g1, g2, g3 As Byte
        Dim ts As Single
        Dim ss As Single
        ss = antalet_kombinationer_grundram

        Dim i As Single = 1
Do Until i > ss
    Dim x As Byte = 0

            k = "-" + filtreradenkelrad(i) + "-"
            XAPI2000.StrRep("2", "-", k)
            XAPI2000.StrRep("3", "-", k)
            XAPI2000.StrRep("4", "-", k)

            g1 = XAPI2000.StrCount(k, "-1-")

        t = "-" + filtreradenkelrad(i) + "-"
        XAPI2000.StrRep("1", "-", t)
        XAPI2000.StrRep("3", "-", t)
        XAPI2000.StrRep("4", "-", t)

        g2 = XAPI2000.StrCount(t, "-2-")

        r = "-" + filtreradenkelrad(i) + "-"
        XAPI2000.StrRep("1", "-", r)
        XAPI2000.StrRep("2", "-", r)
        XAPI2000.StrRep("4", "-", r)

        g3 = XAPI2000.StrCount(r, "-3-")


        ' Any single match sets the flag, so the order of these three tests does not matter.
        If antal_ekt_singlar_grundram(g1) Then x = 1
        If antal_ekt_singlar_grundram(g2) Then x = 1
        If antal_ekt_singlar_grundram(g3) Then x = 1

        If x = 1 Then

                ts += 1

                filtreradenkelrad(ts) = filtreradenkelrad(i)

            End If

            i = i + 1
    Loop
        ' Row 16 holds the per-outcome singles figures.
        DataGridView1.Rows(16).Cells(1).Value = ts

        DataGridView1.Rows(16).Cells(2).Value = Int(10000 * ts / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(16).Cells(3).Value = antalet_kombinationer_grundram - ts
        DataGridView1.Rows(16).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - ts) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(16).Cells(5).Value = Int(10000 * (ts / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(16).Cells(1).Value = ts
        Form89.DataGridView1.Rows(16).Cells(2).Value = Int(10000 * ts / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(16).Cells(3).Value = antalet_kombinationer_grundram - ts
        Form89.DataGridView1.Rows(16).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - ts) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(16).Cells(5).Value = Int(10000 * (ts / antalet_kombinationer_grundram_fast)) / 100

        antalet_kombinationer_grundram = ts

        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' For each row, finds the longest stretch without a 1 (q1), without a 2 (q2) and without a 3
    ''' (q3). The row is kept if any of these lengths is selected in antal_ekt_lucka_grundram, and
    ''' results go to grid row 11.
    ''' </summary>
    Sub Filtrera_antalekt_lucka_grundram() 'gör
        Dim i As Single
        Dim k As Single
        Dim lu, gl, lo As Byte
        Dim q1, q2, q3 As Byte
        Dim ts As Single
        Dim ss As Single
        ss = antalet_kombinationer_grundram

        i = 1

        Do Until i > ss


            ' lu, gl and lo are the current stretch lengths without 1, without 2 and without 3;
            ' q1, q2 and q3 are their maxima. All six are reset for every row.
            lu = 0
            gl = 0
            lo = 0

            q1 = 0
            q2 = 0
            q3 = 0

            k = 1

            ' Mid is 1-based and returns an empty string past the end of a row shorter than
            ' spelobjekt. That empty result, like any character other than 1, 2 or 3 (for example
            ' 4), changes no counter, so a stretch continues across it. The Byte counters cap a
            ' stretch at 255.
            Do Until k > spelobjekt
                '1.
                If Mid(filtreradenkelrad(i), k, 1) = "1" Then
                    gl = gl + 1
                    lo = lo + 1
                    If lu > q1 Then q1 = lu
                    If gl > q2 Then q2 = gl
                    If lo > q3 Then q3 = lo
                    lu = 0
                End If

                '2.
                If Mid(filtreradenkelrad(i), k, 1) = "2" Then
                    lu = lu + 1
                    lo = lo + 1
                    If lu > q1 Then q1 = lu
                    If gl > q2 Then q2 = gl
                    If lo > q3 Then q3 = lo
                    gl = 0
                End If

                ' Example with "1221311": q1 = 2 (the "22"), q2 = 4 (the "1311"), q3 = 4 (the
                ' "1221").
                If Mid(filtreradenkelrad(i), k, 1) = "3" Then
                    lu = lu + 1
                    gl = gl + 1
                    If lu > q1 Then q1 = lu
                    If gl > q2 Then q2 = gl
                    If lo > q3 Then q3 = lo
                    lo = 0
                End If
                k = k + 1
            Loop

            ' This records stretches still open at the last position, such as a row ending in
            ' several 2s.
            If lu > q1 Then q1 = lu
            If gl > q2 Then q2 = gl
            If lo > q3 Then q3 = lo


            ' DoEvents runs once per row, so queued UI events, including clicks, can run before
            ' the pass finishes.
            My.Application.DoEvents()

            ' A row is kept if any of the three longest stretches is selected; Or evaluates all
            ' three lookups.
            If antal_ekt_lucka_grundram(q1) Or antal_ekt_lucka_grundram(q2) Or antal_ekt_lucka_grundram(q3) Then

                ts += 1

                filtreradenkelrad(ts) = filtreradenkelrad(i)

            End If

            i = i + 1
        Loop
        ' Row 11 holds the stretch-filter figures, in the same column layout as the other filters.
        DataGridView1.Rows(11).Cells(1).Value = ts

        DataGridView1.Rows(11).Cells(2).Value = Int(10000 * ts / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(11).Cells(3).Value = antalet_kombinationer_grundram - ts
        DataGridView1.Rows(11).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - ts) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(11).Cells(5).Value = Int(10000 * (ts / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(11).Cells(1).Value = ts
        Form89.DataGridView1.Rows(11).Cells(2).Value = Int(10000 * ts / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(11).Cells(3).Value = antalet_kombinationer_grundram - ts
        Form89.DataGridView1.Rows(11).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - ts) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(11).Cells(5).Value = Int(10000 * (ts / antalet_kombinationer_grundram_fast)) / 100

        ' The next filter pass reads only rows 1 through ts.
        antalet_kombinationer_grundram = ts

        My.Application.DoEvents()
    End Sub
End Class
