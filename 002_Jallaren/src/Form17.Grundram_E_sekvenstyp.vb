Partial Public Class Form17
    Inherits System.Windows.Forms.Form

#Region " Filtrera bort helsystem på att många lika etecken i sekvenstyp."

    ''' <summary>
    ''' Filters the current rows against layer 2 of the sign-sequence tables and keeps the survivors
    ''' in place in filtreradenkelrad. It writes the pass result to row 67 of both report grids,
    ''' then shrinks antalet_kombinationer_grundram to the number kept, so any filter run afterwards
    ''' sees only these rows.
    ''' </summary>
    Sub Filtrera_etecken_sekvenstyp_tal_grundram_b()
        ' Starts at zero on every call and grows by one per kept row, so it is both the number
        ' kept so far and the slot the next kept row is written to.
        Dim antal_kandidater As Single
        ' Number of distinct patterns from this layer's list found in the current row. It is used
        ' directly as the first index of the allowed-count table, so that table needs an entry for
        ' every count from 0 up to the number of patterns.
        Dim Antalet_i_sekvenstyp As Byte
        ' eUndersekvens holds the row translated into dash-separated table values, and
        ' esekvensenstyp holds one pattern wrapped in wildcards.
        Dim eUndersekvens, esekvensenstyp As String
        Dim I As Single


        ' A For loop evaluates its upper bound once at the start, so the count assigned near the
        ' end of this method does not affect this loop.
        For I = 1 To antalet_kombinationer_grundram

            ' Reset for every row, otherwise the previous row's translation would be carried into
            ' this row's match.
            eUndersekvens = ""
            ' Reads the row one character per game object. A position past the end of the row
            ' gives an empty string from Mid and adds nothing.
            For J = 1 To spelobjekt

                ' A sign 1, 2 or 3 at position J is replaced by a dash plus the layer-2 table
                ' value for that position and sign, and any other character adds nothing. Example:
                ' row "13" with table (1,1,2) = "A" and (2,3,2) = "B" gives "-A-B" here and
                ' "-A-B-" after the trailing dash below.
                If Mid(filtreradenkelrad(I), J, 1) = "1" Then eUndersekvens = eUndersekvens + "-" & antal_Etecken_sekvenstyp_tabell_grundram(J, 1, 2)
                ' Only one of the three tests can succeed for a given position, because the
                ' character equals at most one sign.
                If Mid(filtreradenkelrad(I), J, 1) = "2" Then eUndersekvens = eUndersekvens + "-" & antal_Etecken_sekvenstyp_tabell_grundram(J, 2, 2)
                If Mid(filtreradenkelrad(I), J, 1) = "3" Then eUndersekvens = eUndersekvens + "-" & antal_Etecken_sekvenstyp_tabell_grundram(J, 3, 2)

            Next J

            ' Reset for every row so that pattern hits from different rows never add up.
            Antalet_i_sekvenstyp = 0
            ' With a dash on both ends, every table value is enclosed in dashes. A dash-delimited
            ' pattern then also matches at the first and last value, and "-A-" cannot match inside
            ' a longer value such as "-AB-".
            eUndersekvens = eUndersekvens + "-" ' Följande sekvenstyper kan finnas i slutet av en sekvenstyp.
            ' Only the first antal_etabell_sekvenstyp_grundram(2) entries of column 2 are tested.
            ' A count of zero skips the loop, so every row gets a count of 0.
            For K = 1 To antal_etabell_sekvenstyp_grundram(2) ' Igenom alla sekvenstyper.

                ' The surrounding asterisks turn Like into a contains test. Any ?, # or [ ]
                ' characters inside a stored pattern are also read as Like wildcards rather than
                ' literally.
                esekvensenstyp = "*" + esekvensetyp_etabell_grundram(K, 2) + "*"

                ' A pattern adds at most one however often it occurs in the row, so the count is
                ' of patterns found, not of occurrences.
                If eUndersekvens Like esekvensenstyp Then
                    Antalet_i_sekvenstyp = Antalet_i_sekvenstyp + 1
                End If

            Next K

            ' The row is kept only if the table marks this exact count as allowed for layer 2. For
            ' example, with three patterns and only counts 1 and 2 set True, rows matching none or
            ' all three patterns are dropped.
            If antal_etabell_sekvenstyper_grundram(Antalet_i_sekvenstyp, 2) = True Then

                ' Anta att sekvensen kan vara vinnande.
                antal_kandidater = antal_kandidater + 1 ' Ta ett.
                ' Compacts in place. The write index never exceeds I, so a slot is overwritten
                ' only after it has been read, and kept rows stay in their original order. Slots
                ' after the new count keep their old contents.
                filtreradenkelrad(antal_kandidater) = filtreradenkelrad(I) ' Kopiera till reducerad tabell.

            End If

        Next I


        ' Uppdatera tabell med reduceringsdata.
        ' Data för kopiering till slutrapport i nytt fönster.
        DataGridView1.Rows(67).Cells(1).Value = antal_kandidater
        ' Int(10000 * x) / 100 truncates the percentage to two decimals. With 1234 kept of 4096:
        ' 10000 * 1234 / 4096 = 3012.69, Int gives 3012, so the cell shows 30.12. The divisor is
        ' the count before this pass, so this must run before the count is overwritten below.
        DataGridView1.Rows(67).Cells(2).Value = Int(10000 * antal_kandidater / antalet_kombinationer_grundram) / 100 ' Relativ storlek i procent av alla kombinationer.
        ' With the same numbers, 4096 - 1234 = 2862 rows removed.
        DataGridView1.Rows(67).Cells(3).Value = antalet_kombinationer_grundram - antal_kandidater ' Antal bortfiltrerade.
        ' The removed share is truncated the same way: 2862 of 4096 gives 69.87. Cells 2 and 4 can
        ' therefore sum to slightly under 100, here 99.99.
        DataGridView1.Rows(67).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - antal_kandidater) / antalet_kombinationer_grundram) / 100 ' Relativ bortfiltrering.
        ' The divisor antalet_kombinationer_grundram_fast is never changed by these passes. This
        ' cell therefore shows the share of that fixed total still left, while cell 2 shows the
        ' share of this pass's input.
        DataGridView1.Rows(67).Cells(5).Value = Int(10000 * (antal_kandidater / antalet_kombinationer_grundram_fast)) / 100 ' Kvarvarande möjliga vinnande rader av alla vinnande.

        ' Uppdatera tabell med reduceringsdata.
        ' Data för kopiering till slutrapport i nytt fönster.
        Form89.DataGridView1.Rows(67).Cells(1).Value = antal_kandidater
        ' The same figures go into the same row of Form89's grid, which must also have row 67 and
        ' cells up to index 5.
        Form89.DataGridView1.Rows(67).Cells(2).Value = Int(10000 * antal_kandidater / antalet_kombinationer_grundram) / 100 ' Relativ storlek i procent av alla kombinationer.
        Form89.DataGridView1.Rows(67).Cells(3).Value = antalet_kombinationer_grundram - antal_kandidater ' Antal bortfiltrerade.
        Form89.DataGridView1.Rows(67).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - antal_kandidater) / antalet_kombinationer_grundram) / 100 ' Relativ bortfiltrering.
        Form89.DataGridView1.Rows(67).Cells(5).Value = Int(10000 * (antal_kandidater / antalet_kombinationer_grundram_fast)) / 100

        ' From here on the working row count is the number kept. The next pass uses it as its loop
        ' bound, and the statistics above depend on running before this assignment.
        antalet_kombinationer_grundram = antal_kandidater

        ' Processes pending window messages so the grid updates become visible before a possibly
        ' long next pass starts.
        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Same filter as the _b pass, but using column 3 of every table and row 68 of the grids. Its
    ''' input is whatever rows and count the preceding pass left.
    ''' </summary>
    Sub Filtrera_etecken_sekvenstyp_tal_grundram_c()
        ' A local that starts at zero, so nothing of an earlier pass's count carries over.
        Dim antal_kandidater As Single
        Dim Antalet_i_sekvenstyp As Byte
        Dim eUndersekvens, esekvensenstyp As String
        Dim I As Single


        ' Iterates only over the rows kept by the previous pass, because that pass shrank
        ' antalet_kombinationer_grundram.
        For I = 1 To antalet_kombinationer_grundram

            eUndersekvens = ""
            For J = 1 To spelobjekt

                ' The third index, 3, selects this pass's column of the value table. The position
                ' and sign indices work as in the _b pass.
                If Mid(filtreradenkelrad(I), J, 1) = "1" Then eUndersekvens = eUndersekvens + "-" & antal_Etecken_sekvenstyp_tabell_grundram(J, 1, 3)
                If Mid(filtreradenkelrad(I), J, 1) = "2" Then eUndersekvens = eUndersekvens + "-" & antal_Etecken_sekvenstyp_tabell_grundram(J, 2, 3)
                If Mid(filtreradenkelrad(I), J, 1) = "3" Then eUndersekvens = eUndersekvens + "-" & antal_Etecken_sekvenstyp_tabell_grundram(J, 3, 3)

            Next J

            Antalet_i_sekvenstyp = 0
            eUndersekvens = eUndersekvens + "-" ' Följande sekvenstyper kan finnas i slutet av en sekvenstyp.
            ' Both the pattern count and the pattern list come from column 3, so the two must be
            ' kept in step when the tables change.
            For K = 1 To antal_etabell_sekvenstyp_grundram(3) ' Igenom alla sekvenstyper.

                esekvensenstyp = "*" + esekvensetyp_etabell_grundram(K, 3) + "*"

                If eUndersekvens Like esekvensenstyp Then
                    Antalet_i_sekvenstyp = Antalet_i_sekvenstyp + 1
                End If

            Next K

            ' Allowed counts are looked up in column 3, which needs entries from 0 up to
            ' antal_etabell_sekvenstyp_grundram(3).
            If antal_etabell_sekvenstyper_grundram(Antalet_i_sekvenstyp, 3) = True Then

                ' Anta att sekvensen kan vara vinnande.
                antal_kandidater = antal_kandidater + 1 ' Ta ett.
                ' Same in-place compaction: a row never moves to a higher slot and order is
                ' preserved.
                filtreradenkelrad(antal_kandidater) = filtreradenkelrad(I) ' Kopiera till reducerad tabell.

            End If

        Next I


        ' Uppdatera tabell med reduceringsdata.
        ' Data för kopiering till slutrapport i nytt fönster.
        ' Uppdatera tabell med reduceringsdata.
        ' Data för kopiering till slutrapport i nytt fönster.
        DataGridView1.Rows(68).Cells(1).Value = antal_kandidater
        ' The percentage is of this pass's input, not of the original total.
        DataGridView1.Rows(68).Cells(2).Value = Int(10000 * antal_kandidater / antalet_kombinationer_grundram) / 100 ' Relativ storlek i procent av alla kombinationer.
        DataGridView1.Rows(68).Cells(3).Value = antalet_kombinationer_grundram - antal_kandidater ' Antal bortfiltrerade.
        DataGridView1.Rows(68).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - antal_kandidater) / antalet_kombinationer_grundram) / 100 ' Relativ bortfiltrering.
        DataGridView1.Rows(68).Cells(5).Value = Int(10000 * (antal_kandidater / antalet_kombinationer_grundram_fast)) / 100 ' Kvarvarande möjliga vinnande rader av alla vinnande.

        ' Uppdatera tabell med reduceringsdata.
        ' Data för kopiering till slutrapport i nytt fönster.
        Form89.DataGridView1.Rows(68).Cells(1).Value = antal_kandidater
        Form89.DataGridView1.Rows(68).Cells(2).Value = Int(10000 * antal_kandidater / antalet_kombinationer_grundram) / 100 ' Relativ storlek i procent av alla kombinationer.
        Form89.DataGridView1.Rows(68).Cells(3).Value = antalet_kombinationer_grundram - antal_kandidater ' Antal bortfiltrerade.
        Form89.DataGridView1.Rows(68).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - antal_kandidater) / antalet_kombinationer_grundram) / 100 ' Relativ bortfiltrering.
        Form89.DataGridView1.Rows(68).Cells(5).Value = Int(10000 * (antal_kandidater / antalet_kombinationer_grundram_fast)) / 100

        ' Shrinks the working set again, so the _d pass reads only what survived here if it runs
        ' next.
        antalet_kombinationer_grundram = antal_kandidater

        ' Lets the window repaint between passes.
        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Layer-4 version of the same filter. It reports to row 69 and shrinks the working row count
    ''' like the others.
    ''' </summary>
    Sub Filtrera_etecken_sekvenstyp_tal_grundram_d()
        Dim antal_kandidater As Single
        Dim Antalet_i_sekvenstyp As Byte
        Dim eUndersekvens, esekvensenstyp As String
        Dim I As Single


        For I = 1 To antalet_kombinationer_grundram

            eUndersekvens = ""
            For J = 1 To spelobjekt

                ' Column 4 of the value table builds the dash-separated translation used for
                ' matching.
                If Mid(filtreradenkelrad(I), J, 1) = "1" Then eUndersekvens = eUndersekvens + "-" & antal_Etecken_sekvenstyp_tabell_grundram(J, 1, 4)
                If Mid(filtreradenkelrad(I), J, 1) = "2" Then eUndersekvens = eUndersekvens + "-" & antal_Etecken_sekvenstyp_tabell_grundram(J, 2, 4)
                If Mid(filtreradenkelrad(I), J, 1) = "3" Then eUndersekvens = eUndersekvens + "-" & antal_Etecken_sekvenstyp_tabell_grundram(J, 3, 4)

            Next J

            Antalet_i_sekvenstyp = 0
            eUndersekvens = eUndersekvens + "-" ' Följande sekvenstyper kan finnas i slutet av en sekvenstyp.
            ' Tests the first antal_etabell_sekvenstyp_grundram(4) patterns of column 4.
            For K = 1 To antal_etabell_sekvenstyp_grundram(4) ' Igenom alla sekvenstyper.

                esekvensenstyp = "*" + esekvensetyp_etabell_grundram(K, 4) + "*"

                If eUndersekvens Like esekvensenstyp Then
                    Antalet_i_sekvenstyp = Antalet_i_sekvenstyp + 1
                End If

            Next K

            ' Column 4 of the allowed-count table decides which match counts keep a row.
            If antal_etabell_sekvenstyper_grundram(Antalet_i_sekvenstyp, 4) = True Then

                ' Anta att sekvensen kan vara vinnande.
                antal_kandidater = antal_kandidater + 1 ' Ta ett.
                filtreradenkelrad(antal_kandidater) = filtreradenkelrad(I) ' Kopiera till reducerad tabell.

            End If

        Next I


        ' Uppdatera tabell med reduceringsdata.
        ' Data för kopiering till slutrapport i nytt fönster.
        DataGridView1.Rows(69).Cells(1).Value = antal_kandidater
        ' The divisor is the count before this pass, so it must be computed before the assignment
        ' further down.
        DataGridView1.Rows(69).Cells(2).Value = Int(10000 * antal_kandidater / antalet_kombinationer_grundram) / 100 ' Relativ storlek i procent av alla kombinationer.
        DataGridView1.Rows(69).Cells(3).Value = antalet_kombinationer_grundram - antal_kandidater ' Antal bortfiltrerade.
        DataGridView1.Rows(69).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - antal_kandidater) / antalet_kombinationer_grundram) / 100 ' Relativ bortfiltrering.
        DataGridView1.Rows(69).Cells(5).Value = Int(10000 * (antal_kandidater / antalet_kombinationer_grundram_fast)) / 100 ' Kvarvarande möjliga vinnande rader av alla vinnande.


        ' Uppdatera tabell med reduceringsdata.
        ' Data för kopiering till slutrapport i nytt fönster.
        Form89.DataGridView1.Rows(69).Cells(1).Value = antal_kandidater
        Form89.DataGridView1.Rows(69).Cells(2).Value = Int(10000 * antal_kandidater / antalet_kombinationer_grundram) / 100 ' Relativ storlek i procent av alla kombinationer.
        Form89.DataGridView1.Rows(69).Cells(3).Value = antalet_kombinationer_grundram - antal_kandidater ' Antal bortfiltrerade.
        Form89.DataGridView1.Rows(69).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - antal_kandidater) / antalet_kombinationer_grundram) / 100 ' Relativ bortfiltrering.
        Form89.DataGridView1.Rows(69).Cells(5).Value = Int(10000 * (antal_kandidater / antalet_kombinationer_grundram_fast)) / 100

        ' The surviving count becomes the input size for any following pass.
        antalet_kombinationer_grundram = antal_kandidater

        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Layer-5 version: column 5 of each table, results in row 70.
    ''' </summary>
    Sub Filtrera_etecken_sekvenstyp_tal_grundram_e()
        Dim antal_kandidater As Single
        Dim Antalet_i_sekvenstyp As Byte
        Dim eUndersekvens, esekvensenstyp As String
        Dim I As Single


        For I = 1 To antalet_kombinationer_grundram

            eUndersekvens = ""
            For J = 1 To spelobjekt

                ' Table values come from column 5, one per sign found in the row.
                If Mid(filtreradenkelrad(I), J, 1) = "1" Then eUndersekvens = eUndersekvens + "-" & antal_Etecken_sekvenstyp_tabell_grundram(J, 1, 5)
                If Mid(filtreradenkelrad(I), J, 1) = "2" Then eUndersekvens = eUndersekvens + "-" & antal_Etecken_sekvenstyp_tabell_grundram(J, 2, 5)
                If Mid(filtreradenkelrad(I), J, 1) = "3" Then eUndersekvens = eUndersekvens + "-" & antal_Etecken_sekvenstyp_tabell_grundram(J, 3, 5)

            Next J

            Antalet_i_sekvenstyp = 0
            eUndersekvens = eUndersekvens + "-" ' Följande sekvenstyper kan finnas i slutet av en sekvenstyp.
            ' Only column 5 patterns are counted, up to antal_etabell_sekvenstyp_grundram(5).
            For K = 1 To antal_etabell_sekvenstyp_grundram(5) ' Igenom alla sekvenstyper.

                esekvensenstyp = "*" + esekvensetyp_etabell_grundram(K, 5) + "*"

                If eUndersekvens Like esekvensenstyp Then
                    Antalet_i_sekvenstyp = Antalet_i_sekvenstyp + 1
                End If

            Next K

            ' A row survives only when column 5 marks its exact match count True.
            If antal_etabell_sekvenstyper_grundram(Antalet_i_sekvenstyp, 5) = True Then

                ' Anta att sekvensen kan vara vinnande.
                antal_kandidater = antal_kandidater + 1 ' Ta ett.
                filtreradenkelrad(antal_kandidater) = filtreradenkelrad(I) ' Kopiera till reducerad tabell.

            End If

        Next I


        ' Uppdatera tabell med reduceringsdata.
        ' Data för kopiering till slutrapport i nytt fönster.
        DataGridView1.Rows(70).Cells(1).Value = antal_kandidater
        ' Truncated to two decimals as in the _b pass.
        DataGridView1.Rows(70).Cells(2).Value = Int(10000 * antal_kandidater / antalet_kombinationer_grundram) / 100 ' Relativ storlek i procent av alla kombinationer.
        DataGridView1.Rows(70).Cells(3).Value = antalet_kombinationer_grundram - antal_kandidater ' Antal bortfiltrerade.
        DataGridView1.Rows(70).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - antal_kandidater) / antalet_kombinationer_grundram) / 100 ' Relativ bortfiltrering.
        DataGridView1.Rows(70).Cells(5).Value = Int(10000 * (antal_kandidater / antalet_kombinationer_grundram_fast)) / 100 ' Kvarvarande möjliga vinnande rader av alla vinnande.

        ' Uppdatera tabell med reduceringsdata.
        ' Data för kopiering till slutrapport i nytt fönster.
        Form89.DataGridView1.Rows(70).Cells(1).Value = antal_kandidater
        Form89.DataGridView1.Rows(70).Cells(2).Value = Int(10000 * antal_kandidater / antalet_kombinationer_grundram) / 100 ' Relativ storlek i procent av alla kombinationer.
        Form89.DataGridView1.Rows(70).Cells(3).Value = antalet_kombinationer_grundram - antal_kandidater ' Antal bortfiltrerade.
        Form89.DataGridView1.Rows(70).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - antal_kandidater) / antalet_kombinationer_grundram) / 100 ' Relativ bortfiltrering.
        Form89.DataGridView1.Rows(70).Cells(5).Value = Int(10000 * (antal_kandidater / antalet_kombinationer_grundram_fast)) / 100

        ' The count left here bounds the loop of the next pass.
        antalet_kombinationer_grundram = antal_kandidater

        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Layer-6 version: column 6 of each table, results in row 71.
    ''' </summary>
    Sub Filtrera_etecken_sekvenstyp_tal_grundram_f()
        Dim antal_kandidater As Single
        Dim Antalet_i_sekvenstyp As Byte
        Dim eUndersekvens, esekvensenstyp As String
        Dim I As Single


        For I = 1 To antalet_kombinationer_grundram

            eUndersekvens = ""
            For J = 1 To spelobjekt

                ' The third index, 6, picks this pass's value column.
                If Mid(filtreradenkelrad(I), J, 1) = "1" Then eUndersekvens = eUndersekvens + "-" & antal_Etecken_sekvenstyp_tabell_grundram(J, 1, 6)
                If Mid(filtreradenkelrad(I), J, 1) = "2" Then eUndersekvens = eUndersekvens + "-" & antal_Etecken_sekvenstyp_tabell_grundram(J, 2, 6)
                If Mid(filtreradenkelrad(I), J, 1) = "3" Then eUndersekvens = eUndersekvens + "-" & antal_Etecken_sekvenstyp_tabell_grundram(J, 3, 6)

            Next J

            Antalet_i_sekvenstyp = 0
            eUndersekvens = eUndersekvens + "-" ' Följande sekvenstyper kan finnas i slutet av en sekvenstyp.
            ' Pattern count and list for column 6.
            For K = 1 To antal_etabell_sekvenstyp_grundram(6) ' Igenom alla sekvenstyper.

                esekvensenstyp = "*" + esekvensetyp_etabell_grundram(K, 6) + "*"

                If eUndersekvens Like esekvensenstyp Then
                    Antalet_i_sekvenstyp = Antalet_i_sekvenstyp + 1
                End If

            Next K

            ' Allowed-count lookup for column 6. Every possible count, including 0, must have an
            ' entry.
            If antal_etabell_sekvenstyper_grundram(Antalet_i_sekvenstyp, 6) = True Then

                ' Anta att sekvensen kan vara vinnande.
                antal_kandidater = antal_kandidater + 1 ' Ta ett.
                filtreradenkelrad(antal_kandidater) = filtreradenkelrad(I) ' Kopiera till reducerad tabell.

            End If

        Next I


        ' Uppdatera tabell med reduceringsdata.
        ' Data för kopiering till slutrapport i nytt fönster.
        DataGridView1.Rows(71).Cells(1).Value = antal_kandidater
        ' The percentage is of the rows this pass received.
        DataGridView1.Rows(71).Cells(2).Value = Int(10000 * antal_kandidater / antalet_kombinationer_grundram) / 100 ' Relativ storlek i procent av alla kombinationer.
        DataGridView1.Rows(71).Cells(3).Value = antalet_kombinationer_grundram - antal_kandidater ' Antal bortfiltrerade.
        DataGridView1.Rows(71).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - antal_kandidater) / antalet_kombinationer_grundram) / 100 ' Relativ bortfiltrering.
        ' Cumulative share of the fixed total, unaffected by which pass runs first.
        DataGridView1.Rows(71).Cells(5).Value = Int(10000 * (antal_kandidater / antalet_kombinationer_grundram_fast)) / 100 ' Kvarvarande möjliga vinnande rader av alla vinnande.

        ' Uppdatera tabell med reduceringsdata.
        ' Data för kopiering till slutrapport i nytt fönster.
        Form89.DataGridView1.Rows(71).Cells(1).Value = antal_kandidater
        Form89.DataGridView1.Rows(71).Cells(2).Value = Int(10000 * antal_kandidater / antalet_kombinationer_grundram) / 100 ' Relativ storlek i procent av alla kombinationer.
        Form89.DataGridView1.Rows(71).Cells(3).Value = antalet_kombinationer_grundram - antal_kandidater ' Antal bortfiltrerade.
        Form89.DataGridView1.Rows(71).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - antal_kandidater) / antalet_kombinationer_grundram) / 100 ' Relativ bortfiltrering.
        Form89.DataGridView1.Rows(71).Cells(5).Value = Int(10000 * (antal_kandidater / antalet_kombinationer_grundram_fast)) / 100

        ' Shrinks the working set for whatever runs next.
        antalet_kombinationer_grundram = antal_kandidater

        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Layer-7 version: column 7 of each table, results in row 72.
    ''' </summary>
    Sub Filtrera_etecken_sekvenstyp_tal_grundram_g()
        Dim antal_kandidater As Single
        Dim Antalet_i_sekvenstyp As Byte
        Dim eUndersekvens, esekvensenstyp As String
        Dim I As Single


        For I = 1 To antalet_kombinationer_grundram

            eUndersekvens = ""
            For J = 1 To spelobjekt

                ' Values come from column 7 of the translation table.
                If Mid(filtreradenkelrad(I), J, 1) = "1" Then eUndersekvens = eUndersekvens + "-" & antal_Etecken_sekvenstyp_tabell_grundram(J, 1, 7)
                If Mid(filtreradenkelrad(I), J, 1) = "2" Then eUndersekvens = eUndersekvens + "-" & antal_Etecken_sekvenstyp_tabell_grundram(J, 2, 7)
                If Mid(filtreradenkelrad(I), J, 1) = "3" Then eUndersekvens = eUndersekvens + "-" & antal_Etecken_sekvenstyp_tabell_grundram(J, 3, 7)

            Next J

            Antalet_i_sekvenstyp = 0
            eUndersekvens = eUndersekvens + "-" ' Följande sekvenstyper kan finnas i slutet av en sekvenstyp.
            ' Tests the first antal_etabell_sekvenstyp_grundram(7) patterns of column 7.
            For K = 1 To antal_etabell_sekvenstyp_grundram(7) ' Igenom alla sekvenstyper.

                esekvensenstyp = "*" + esekvensetyp_etabell_grundram(K, 7) + "*"

                If eUndersekvens Like esekvensenstyp Then
                    Antalet_i_sekvenstyp = Antalet_i_sekvenstyp + 1
                End If

            Next K

            ' Keeps the row when column 7 allows its match count.
            If antal_etabell_sekvenstyper_grundram(Antalet_i_sekvenstyp, 7) = True Then

                ' Anta att sekvensen kan vara vinnande.
                antal_kandidater = antal_kandidater + 1 ' Ta ett.
                filtreradenkelrad(antal_kandidater) = filtreradenkelrad(I) ' Kopiera till reducerad tabell.

            End If

        Next I


        ' Uppdatera tabell med reduceringsdata.
        ' Data för kopiering till slutrapport i nytt fönster.
        DataGridView1.Rows(72).Cells(1).Value = antal_kandidater
        ' The divisor is this pass's input count, read before it is overwritten below.
        DataGridView1.Rows(72).Cells(2).Value = Int(10000 * antal_kandidater / antalet_kombinationer_grundram) / 100 ' Relativ storlek i procent av alla kombinationer.
        DataGridView1.Rows(72).Cells(3).Value = antalet_kombinationer_grundram - antal_kandidater ' Antal bortfiltrerade.
        DataGridView1.Rows(72).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - antal_kandidater) / antalet_kombinationer_grundram) / 100 ' Relativ bortfiltrering.
        DataGridView1.Rows(72).Cells(5).Value = Int(10000 * (antal_kandidater / antalet_kombinationer_grundram_fast)) / 100 ' Kvarvarande möjliga vinnande rader av alla vinnande.

        ' Uppdatera tabell med reduceringsdata.
        ' Data för kopiering till slutrapport i nytt fönster.
        Form89.DataGridView1.Rows(72).Cells(1).Value = antal_kandidater
        Form89.DataGridView1.Rows(72).Cells(2).Value = Int(10000 * antal_kandidater / antalet_kombinationer_grundram) / 100 ' Relativ storlek i procent av alla kombinationer.
        Form89.DataGridView1.Rows(72).Cells(3).Value = antalet_kombinationer_grundram - antal_kandidater ' Antal bortfiltrerade.
        Form89.DataGridView1.Rows(72).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - antal_kandidater) / antalet_kombinationer_grundram) / 100 ' Relativ bortfiltrering.
        Form89.DataGridView1.Rows(72).Cells(5).Value = Int(10000 * (antal_kandidater / antalet_kombinationer_grundram_fast)) / 100

        ' After this, antalet_kombinationer_grundram is the number of rows that survived this
        ' pass.
        antalet_kombinationer_grundram = antal_kandidater

        ' Processes pending window messages so both grids show row 72 before control returns.
        My.Application.DoEvents()

    End Sub

#End Region


End Class
