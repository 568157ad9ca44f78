Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps only the rows whose count of matching sequence patterns is allowed. Each row becomes a
    ''' dash-separated string of per-match table values from layer 8. Every pattern in the layer-8
    ''' pattern list is tested against that string with Like. The number of hits indexes the
    ''' allowed-count table. Kept rows are packed to the front of filtreradenkelrad, and
    ''' antalet_kombinationer_grundram is cut to the kept count, so filters that run afterwards see
    ''' only the survivors.
    ''' </summary>
    Public Sub Filtrera_etecken_sekvenstyp_tal_grundram_h()
        Dim loop_ As Single
        Dim Kontrollrad_etecken As Integer
        Dim Kontrollrad_sekvens As Single
        Dim testrad_falsk_sanning As Single
        Dim sekvens1s As String
        Dim reducera As Byte
        Dim samplad_kombination As String
        ' testrad_falsk_sanning, the kept-row counter, starts at zero because numeric locals
        ' default to 0 in VB; only the pattern counter is reset explicitly.
        Kontrollrad_sekvens = 0
        ' The loop counter is a Single, which holds whole numbers exactly only up to 16,777,216,
        ' so the row count must stay in that range for every row to be visited. The upper bound is
        ' read once, when the loop starts.
        For loop_ = 1 To Module1.antalet_kombinationer_grundram
            ' The string is rebuilt for each row so that values from the previous row never leak
            ' into this row's pattern string.
            samplad_kombination = ""
            ' Walks every match position of the row. A character other than 1, 2 or 3 adds
            ' nothing, so such a position shortens the string rather than raising an error.
            For Kontrollrad_etecken = 1 To Module1.spelobjekt
                ' Each sign picks its own column of the value table for this position, always at
                ' layer 8. Example: row "132" whose chosen values are 4, 7 and 4 gives "-4-7-4"
                ' after the loop.
                If Mid(filtreradenkelrad(loop_), Kontrollrad_etecken, 1) = "1" Then
                    samplad_kombination = samplad_kombination & "-" & Module1.antal_Etecken_sekvenstyp_tabell_grundram(Kontrollrad_etecken, 1, 8)
                End If
                If Mid(filtreradenkelrad(loop_), Kontrollrad_etecken, 1) = "2" Then
                    samplad_kombination = samplad_kombination & "-" & Module1.antal_Etecken_sekvenstyp_tabell_grundram(Kontrollrad_etecken, 2, 8)
                End If
                If Mid(filtreradenkelrad(loop_), Kontrollrad_etecken, 1) = "3" Then
                    samplad_kombination = samplad_kombination & "-" & Module1.antal_Etecken_sekvenstyp_tabell_grundram(Kontrollrad_etecken, 3, 8)
                End If
            Next
            ' reducera counts pattern hits for this row only. It is a Byte, so its range is 0 to
            ' 255.
            reducera = 0
            ' The closing dash bounds the last value on both sides like the others, so "-4-7-4"
            ' becomes "-4-7-4-" and a pattern such as "-4-" can match the final value.
            samplad_kombination = samplad_kombination & "-"
            ' Every pattern in the list is tested, not just up to the first hit, so each pattern
            ' that matches adds one to the count.
            For Kontrollrad_sekvens = 1 To Module1.antal_etabell_sekvenstyp_grundram(8)
                ' Wrapping the pattern in asterisks turns Like into a contains test, so the
                ' pattern may sit anywhere in the string. Any Like wildcard characters inside a
                ' stored pattern keep their wildcard meaning.
                sekvens1s = ("*" & Module1.esekvensetyp_etabell_grundram(Kontrollrad_sekvens, 8) & "*")
                ' Example: "-4-7-4-" tested against "*-7-4-*" matches and adds one; tested against
                ' "*-4-4-*" it does not match.
                If samplad_kombination Like sekvens1s Then
                    reducera = reducera + 1
                End If
            Next
            ' The row survives only when its hit count is marked True in layer 8 of the
            ' allowed-count table. A count whose entry is False removes the row.
            If Module1.antal_etabell_sekvenstyper_grundram(reducera, 8) = True Then
                testrad_falsk_sanning = testrad_falsk_sanning + 1
                ' The write position never passes the read position (testrad_falsk_sanning is
                ' never greater than loop_). Packing rows in place therefore never overwrites a
                ' row that has not been read yet.
                filtreradenkelrad(testrad_falsk_sanning) = filtreradenkelrad(loop_)
            End If
        Next
        ' The statistics must be written before antalet_kombinationer_grundram is replaced further
        ' down, because the percentage columns divide by the row count this filter started with.
        DataGridView1.Rows(73).Cells(1).Value = testrad_falsk_sanning
        ' Kept share of the input, truncated to two decimals: 1234 kept of 5000 gives
        ' Int(2468)/100 = 24.68.
        DataGridView1.Rows(73).Cells(2).Value = Int(10000 * testrad_falsk_sanning / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(73).Cells(3).Value = antalet_kombinationer_grundram - testrad_falsk_sanning
        ' Removed share, truncated the same way: 3766 removed of 5000 gives 75.32. Because both
        ' values are truncated, columns 2 and 4 can add up to slightly less than 100.
        DataGridView1.Rows(73).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - testrad_falsk_sanning) / antalet_kombinationer_grundram) / 100
        ' Kept count measured against antalet_kombinationer_grundram_fast rather than this
        ' filter's input: 1234 of 20000 gives 6.17.
        DataGridView1.Rows(73).Cells(5).Value = Int(10000 * (testrad_falsk_sanning / antalet_kombinationer_grundram_fast)) / 100
        ' The same five values go into the same row of Form89's grid, so both views show identical
        ' figures.
        Form89.DataGridView1.Rows(73).Cells(1).Value = testrad_falsk_sanning
        Form89.DataGridView1.Rows(73).Cells(2).Value = Int(10000 * testrad_falsk_sanning / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(73).Cells(3).Value = antalet_kombinationer_grundram - testrad_falsk_sanning
        Form89.DataGridView1.Rows(73).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - testrad_falsk_sanning) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(73).Cells(5).Value = Int(10000 * (testrad_falsk_sanning / antalet_kombinationer_grundram_fast)) / 100
        ' From here on, later filters loop only over the first testrad_falsk_sanning entries.
        ' Entries past that point stay in the array but are no longer scanned.
        antalet_kombinationer_grundram = testrad_falsk_sanning
        ' Processes pending window messages so that both grids repaint between filters.
        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Keeps a row according to its longest run of consecutive positions whose chosen sign has a
    ''' spacing value flagged False in layer 1 of antal_Etecken_avstand_grundram. Each position's
    ''' sign picks a value from antal_Etecken_avstand_tabell_grundram, and that value indexes the
    ''' flag table. The longest run length then indexes antal_Etecken_avstand_tal_grundram to decide
    ''' whether the row is kept. Results go to grid row 58.
    ''' </summary>
    Public Sub Filtrera_etecken_avstand_tal_grundram_a()
        Dim loop_ As Single
        Dim Kontrollrad_etecken As Integer
        Dim testrad_falsk_sanning As Single
        Dim temavstand As Byte
        Dim Returnera_falsk As Byte
        Dim Etecken_tal_i_rad As Byte
        For loop_ = 1 To Module1.antalet_kombinationer_grundram
            ' Both the current run and the longest run restart for each row, so run lengths never
            ' carry over from one row to the next.
            Etecken_tal_i_rad = 0
            Returnera_falsk = 0
            For Kontrollrad_etecken = 1 To Module1.spelobjekt
                ' temavstand marks whether this position counts toward a run. It is cleared at
                ' every position, so an unflagged or unrecognised character breaks the run.
                temavstand = 0
                ' VB's And does not short-circuit, so the flag lookup runs for all three signs at
                ' every position. The table value for each sign must therefore be a valid index
                ' into the flag table even when that sign does not appear in the row.
                If Mid(filtreradenkelrad(loop_), Kontrollrad_etecken, 1) = "1" And antal_Etecken_avstand_grundram(Module1.antal_Etecken_avstand_tabell_grundram(Kontrollrad_etecken, 1, 1), 1) = False Then
                    temavstand = 1
                End If
                If Mid(filtreradenkelrad(loop_), Kontrollrad_etecken, 1) = "2" And antal_Etecken_avstand_grundram(Module1.antal_Etecken_avstand_tabell_grundram(Kontrollrad_etecken, 2, 1), 1) = False Then
                    temavstand = 1
                End If
                If Mid(filtreradenkelrad(loop_), Kontrollrad_etecken, 1) = "3" And antal_Etecken_avstand_grundram(Module1.antal_Etecken_avstand_tabell_grundram(Kontrollrad_etecken, 3, 1), 1) = False Then
                    temavstand = 1
                End If
                ' Example: marks 1,1,0,1,1,1,0 give current runs of 1,2,0,1,2,3,0 and a longest
                ' run of 3.
                If temavstand = 1 Then
                    Etecken_tal_i_rad = Etecken_tal_i_rad + 1
                    ' The longest run is updated on every step up, so a run that reaches the last
                    ' position is counted without needing a break after it.
                    If Etecken_tal_i_rad > Returnera_falsk Then Returnera_falsk = Etecken_tal_i_rad
                Else
                    ' An unflagged position ends the run; the longest run already holds its
                    ' length, so only the current counter is cleared.
                    Etecken_tal_i_rad = 0
                End If
            Next
            ' A row with no flagged position has a longest run of 0, so entry 0 of the layer-1 run
            ' table decides whether it is kept.
            If antal_Etecken_avstand_tal_grundram(Returnera_falsk, 1) = True Then
                ' Kept rows move forward in the same way as in the pattern filter. The write slot
                ' never passes the read slot, so no unread row is overwritten.
                testrad_falsk_sanning = testrad_falsk_sanning + 1
                filtreradenkelrad(testrad_falsk_sanning) = filtreradenkelrad(loop_)
            End If
        Next
        ' The statistics go to row 58 and are computed from the count this filter started with,
        ' before that count is replaced further down.
        DataGridView1.Rows(58).Cells(1).Value = testrad_falsk_sanning
        DataGridView1.Rows(58).Cells(2).Value = Int(10000 * testrad_falsk_sanning / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(58).Cells(3).Value = antalet_kombinationer_grundram - testrad_falsk_sanning
        DataGridView1.Rows(58).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - testrad_falsk_sanning) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(58).Cells(5).Value = Int(10000 * (testrad_falsk_sanning / antalet_kombinationer_grundram_fast)) / 100
        Form89.DataGridView1.Rows(58).Cells(1).Value = testrad_falsk_sanning
        Form89.DataGridView1.Rows(58).Cells(2).Value = Int(10000 * testrad_falsk_sanning / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(58).Cells(3).Value = antalet_kombinationer_grundram - testrad_falsk_sanning
        Form89.DataGridView1.Rows(58).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - testrad_falsk_sanning) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(58).Cells(5).Value = Int(10000 * (testrad_falsk_sanning / antalet_kombinationer_grundram_fast)) / 100
        ' Shrinks the working count so that the next filter in the chain sees only the rows kept
        ' here.
        antalet_kombinationer_grundram = testrad_falsk_sanning
        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Same run-length rule as Filtrera_etecken_avstand_tal_grundram_a, but every lookup uses layer
    ''' 2 and the statistics go to grid row 59.
    ''' </summary>
    Public Sub Filtrera_etecken_avstand_tal_grundram_b()
        Dim loop_ As Single
        Dim Kontrollrad_etecken As Integer
        Dim testrad_falsk_sanning As Single
        Dim temavstand As Byte
        Dim Returnera_falsk As Byte
        Dim Etecken_tal_i_rad As Byte
        For loop_ = 1 To Module1.antalet_kombinationer_grundram
            Etecken_tal_i_rad = 0
            Returnera_falsk = 0
            For Kontrollrad_etecken = 1 To Module1.spelobjekt
                temavstand = 0
                ' Layer 2 appears both as the value table's third index and as the flag table's
                ' second index. Changing one without the other mixes layers.
                If Mid(filtreradenkelrad(loop_), Kontrollrad_etecken, 1) = "1" And antal_Etecken_avstand_grundram(Module1.antal_Etecken_avstand_tabell_grundram(Kontrollrad_etecken, 1, 2), 2) = False Then
                    temavstand = 1
                End If
                If Mid(filtreradenkelrad(loop_), Kontrollrad_etecken, 1) = "2" And antal_Etecken_avstand_grundram(Module1.antal_Etecken_avstand_tabell_grundram(Kontrollrad_etecken, 2, 2), 2) = False Then
                    temavstand = 1
                End If
                If Mid(filtreradenkelrad(loop_), Kontrollrad_etecken, 1) = "3" And antal_Etecken_avstand_grundram(Module1.antal_Etecken_avstand_tabell_grundram(Kontrollrad_etecken, 3, 2), 2) = False Then
                    temavstand = 1
                End If
                ' A flagged position extends the current run; the running maximum is checked on
                ' the same step.
                If temavstand = 1 Then
                    Etecken_tal_i_rad = Etecken_tal_i_rad + 1
                    If Etecken_tal_i_rad > Returnera_falsk Then Returnera_falsk = Etecken_tal_i_rad
                Else
                    ' Also taking the maximum when a run breaks gives the same longest run as the
                    ' per-step update. The reset follows so that the next run starts from zero.
                    If Etecken_tal_i_rad > Returnera_falsk Then Returnera_falsk = Etecken_tal_i_rad
                    Etecken_tal_i_rad = 0
                End If
            Next
            ' The allowed-run table is read at layer 2 too, with the longest run as its index.
            If antal_Etecken_avstand_tal_grundram(Returnera_falsk, 2) = True Then
                testrad_falsk_sanning = testrad_falsk_sanning + 1
                filtreradenkelrad(testrad_falsk_sanning) = filtreradenkelrad(loop_)
            End If
        Next
        ' Row 59 of both grids holds this filter's kept count, kept share, removed count, removed
        ' share and share of antalet_kombinationer_grundram_fast.
        DataGridView1.Rows(59).Cells(1).Value = testrad_falsk_sanning
        DataGridView1.Rows(59).Cells(2).Value = Int(10000 * testrad_falsk_sanning / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(59).Cells(3).Value = antalet_kombinationer_grundram - testrad_falsk_sanning
        DataGridView1.Rows(59).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - testrad_falsk_sanning) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(59).Cells(5).Value = Int(10000 * (testrad_falsk_sanning / antalet_kombinationer_grundram_fast)) / 100
        Form89.DataGridView1.Rows(59).Cells(1).Value = testrad_falsk_sanning
        Form89.DataGridView1.Rows(59).Cells(2).Value = Int(10000 * testrad_falsk_sanning / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(59).Cells(3).Value = antalet_kombinationer_grundram - testrad_falsk_sanning
        Form89.DataGridView1.Rows(59).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - testrad_falsk_sanning) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(59).Cells(5).Value = Int(10000 * (testrad_falsk_sanning / antalet_kombinationer_grundram_fast)) / 100
        ' The reduced count becomes the input size for whichever filter runs next.
        antalet_kombinationer_grundram = testrad_falsk_sanning
        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Layer-3 version of the run-length rule; the statistics go to row 60.
    ''' </summary>
    Public Sub Filtrera_etecken_avstand_tal_grundram_c()
        Dim loop_ As Single
        Dim Kontrollrad_etecken As Integer
        Dim testrad_falsk_sanning As Single
        Dim temavstand As Byte
        Dim Returnera_falsk As Byte
        Dim Etecken_tal_i_rad As Byte
        For loop_ = 1 To Module1.antalet_kombinationer_grundram
            Etecken_tal_i_rad = 0
            Returnera_falsk = 0
            For Kontrollrad_etecken = 1 To Module1.spelobjekt
                temavstand = 0
                ' Layer 3 is used in both the value-table and the flag-table lookups. A position
                ' counts toward a run only when the flag for its sign's value is False.
                If Mid(filtreradenkelrad(loop_), Kontrollrad_etecken, 1) = "1" And antal_Etecken_avstand_grundram(Module1.antal_Etecken_avstand_tabell_grundram(Kontrollrad_etecken, 1, 3), 3) = False Then
                    temavstand = 1
                End If
                If Mid(filtreradenkelrad(loop_), Kontrollrad_etecken, 1) = "2" And antal_Etecken_avstand_grundram(Module1.antal_Etecken_avstand_tabell_grundram(Kontrollrad_etecken, 2, 3), 3) = False Then
                    temavstand = 1
                End If
                If Mid(filtreradenkelrad(loop_), Kontrollrad_etecken, 1) = "3" And antal_Etecken_avstand_grundram(Module1.antal_Etecken_avstand_tabell_grundram(Kontrollrad_etecken, 3, 3), 3) = False Then
                    temavstand = 1
                End If
                If temavstand = 1 Then
                    Etecken_tal_i_rad = Etecken_tal_i_rad + 1
                    If Etecken_tal_i_rad > Returnera_falsk Then Returnera_falsk = Etecken_tal_i_rad
                Else
                    ' A break records the finished run before the counter is cleared, matching the
                    ' per-step maximum above.
                    If Etecken_tal_i_rad > Returnera_falsk Then Returnera_falsk = Etecken_tal_i_rad
                    Etecken_tal_i_rad = 0
                End If
            Next
            ' The longest run indexes layer 3 of the allowed-run table; True keeps the row.
            If antal_Etecken_avstand_tal_grundram(Returnera_falsk, 3) = True Then
                testrad_falsk_sanning = testrad_falsk_sanning + 1
                filtreradenkelrad(testrad_falsk_sanning) = filtreradenkelrad(loop_)
            End If
        Next
        ' Row 60 of both grids receives this filter's figures, computed against the pre-filter
        ' count.
        DataGridView1.Rows(60).Cells(1).Value = testrad_falsk_sanning
        DataGridView1.Rows(60).Cells(2).Value = Int(10000 * testrad_falsk_sanning / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(60).Cells(3).Value = antalet_kombinationer_grundram - testrad_falsk_sanning
        DataGridView1.Rows(60).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - testrad_falsk_sanning) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(60).Cells(5).Value = Int(10000 * (testrad_falsk_sanning / antalet_kombinationer_grundram_fast)) / 100
        Form89.DataGridView1.Rows(60).Cells(1).Value = testrad_falsk_sanning
        Form89.DataGridView1.Rows(60).Cells(2).Value = Int(10000 * testrad_falsk_sanning / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(60).Cells(3).Value = antalet_kombinationer_grundram - testrad_falsk_sanning
        Form89.DataGridView1.Rows(60).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - testrad_falsk_sanning) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(60).Cells(5).Value = Int(10000 * (testrad_falsk_sanning / antalet_kombinationer_grundram_fast)) / 100
        ' Only the first testrad_falsk_sanning entries of filtreradenkelrad remain in play after
        ' this assignment.
        antalet_kombinationer_grundram = testrad_falsk_sanning
        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Layer-4 version of the run-length rule; the statistics go to row 61.
    ''' </summary>
    Public Sub Filtrera_etecken_avstand_tal_grundram_d()
        Dim loop_ As Single
        Dim Kontrollrad_etecken As Integer
        Dim testrad_falsk_sanning As Single
        Dim temavstand As Byte
        Dim Returnera_falsk As Byte
        Dim Etecken_tal_i_rad As Byte
        For loop_ = 1 To Module1.antalet_kombinationer_grundram
            Etecken_tal_i_rad = 0
            Returnera_falsk = 0
            For Kontrollrad_etecken = 1 To Module1.spelobjekt
                temavstand = 0
                ' All three sign checks read layer 4, so every sign's table value for this
                ' position must index the layer-4 flag table.
                If Mid(filtreradenkelrad(loop_), Kontrollrad_etecken, 1) = "1" And antal_Etecken_avstand_grundram(Module1.antal_Etecken_avstand_tabell_grundram(Kontrollrad_etecken, 1, 4), 4) = False Then
                    temavstand = 1
                End If
                If Mid(filtreradenkelrad(loop_), Kontrollrad_etecken, 1) = "2" And antal_Etecken_avstand_grundram(Module1.antal_Etecken_avstand_tabell_grundram(Kontrollrad_etecken, 2, 4), 4) = False Then
                    temavstand = 1
                End If
                If Mid(filtreradenkelrad(loop_), Kontrollrad_etecken, 1) = "3" And antal_Etecken_avstand_grundram(Module1.antal_Etecken_avstand_tabell_grundram(Kontrollrad_etecken, 3, 4), 4) = False Then
                    temavstand = 1
                End If
                ' The run grows only on flagged positions; any other position resets it to zero in
                ' the branch below.
                If temavstand = 1 Then
                    Etecken_tal_i_rad = Etecken_tal_i_rad + 1
                    If Etecken_tal_i_rad > Returnera_falsk Then Returnera_falsk = Etecken_tal_i_rad
                Else
                    If Etecken_tal_i_rad > Returnera_falsk Then Returnera_falsk = Etecken_tal_i_rad
                    Etecken_tal_i_rad = 0
                End If
            Next
            ' A longest run of 0 (no flagged position at all) is looked up at index 0 of layer 4.
            If antal_Etecken_avstand_tal_grundram(Returnera_falsk, 4) = True Then
                testrad_falsk_sanning = testrad_falsk_sanning + 1
                filtreradenkelrad(testrad_falsk_sanning) = filtreradenkelrad(loop_)
            End If
        Next
        ' Row 61 of both grids shows this filter's result.
        DataGridView1.Rows(61).Cells(1).Value = testrad_falsk_sanning
        DataGridView1.Rows(61).Cells(2).Value = Int(10000 * testrad_falsk_sanning / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(61).Cells(3).Value = antalet_kombinationer_grundram - testrad_falsk_sanning
        DataGridView1.Rows(61).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - testrad_falsk_sanning) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(61).Cells(5).Value = Int(10000 * (testrad_falsk_sanning / antalet_kombinationer_grundram_fast)) / 100
        Form89.DataGridView1.Rows(61).Cells(1).Value = testrad_falsk_sanning
        Form89.DataGridView1.Rows(61).Cells(2).Value = Int(10000 * testrad_falsk_sanning / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(61).Cells(3).Value = antalet_kombinationer_grundram - testrad_falsk_sanning
        Form89.DataGridView1.Rows(61).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - testrad_falsk_sanning) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(61).Cells(5).Value = Int(10000 * (testrad_falsk_sanning / antalet_kombinationer_grundram_fast)) / 100
        ' The working count shrinks to the rows kept by the layer-4 check.
        antalet_kombinationer_grundram = testrad_falsk_sanning
        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Layer-5 version of the run-length rule; the statistics go to row 62.
    ''' </summary>
    Public Sub Filtrera_etecken_avstand_tal_grundram_e()
        Dim loop_ As Single
        Dim Kontrollrad_etecken As Integer
        Dim testrad_falsk_sanning As Single
        Dim temavstand As Byte
        Dim Returnera_falsk As Byte
        Dim Etecken_tal_i_rad As Byte
        For loop_ = 1 To Module1.antalet_kombinationer_grundram
            Etecken_tal_i_rad = 0
            Returnera_falsk = 0
            For Kontrollrad_etecken = 1 To Module1.spelobjekt
                temavstand = 0
                ' Layer 5 is read in both lookups. A True flag leaves temavstand at 0, which
                ' breaks the run.
                If Mid(filtreradenkelrad(loop_), Kontrollrad_etecken, 1) = "1" And antal_Etecken_avstand_grundram(Module1.antal_Etecken_avstand_tabell_grundram(Kontrollrad_etecken, 1, 5), 5) = False Then
                    temavstand = 1
                End If
                If Mid(filtreradenkelrad(loop_), Kontrollrad_etecken, 1) = "2" And antal_Etecken_avstand_grundram(Module1.antal_Etecken_avstand_tabell_grundram(Kontrollrad_etecken, 2, 5), 5) = False Then
                    temavstand = 1
                End If
                If Mid(filtreradenkelrad(loop_), Kontrollrad_etecken, 1) = "3" And antal_Etecken_avstand_grundram(Module1.antal_Etecken_avstand_tabell_grundram(Kontrollrad_etecken, 3, 5), 5) = False Then
                    temavstand = 1
                End If
                ' Example: marks 0,1,1,1,1,0,1 give a longest run of 4, which then indexes the
                ' layer-5 run table.
                If temavstand = 1 Then
                    Etecken_tal_i_rad = Etecken_tal_i_rad + 1
                    If Etecken_tal_i_rad > Returnera_falsk Then Returnera_falsk = Etecken_tal_i_rad
                Else
                    If Etecken_tal_i_rad > Returnera_falsk Then Returnera_falsk = Etecken_tal_i_rad
                    Etecken_tal_i_rad = 0
                End If
            Next
            ' The row is kept when layer 5 allows its longest run. Kept rows pack forward without
            ' overwriting unread ones.
            If antal_Etecken_avstand_tal_grundram(Returnera_falsk, 5) = True Then
                testrad_falsk_sanning = testrad_falsk_sanning + 1
                filtreradenkelrad(testrad_falsk_sanning) = filtreradenkelrad(loop_)
            End If
        Next
        ' Row 62 of both grids shows this filter's result, computed before the count is replaced.
        DataGridView1.Rows(62).Cells(1).Value = testrad_falsk_sanning
        DataGridView1.Rows(62).Cells(2).Value = Int(10000 * testrad_falsk_sanning / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(62).Cells(3).Value = antalet_kombinationer_grundram - testrad_falsk_sanning
        DataGridView1.Rows(62).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - testrad_falsk_sanning) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(62).Cells(5).Value = Int(10000 * (testrad_falsk_sanning / antalet_kombinationer_grundram_fast)) / 100
        Form89.DataGridView1.Rows(62).Cells(1).Value = testrad_falsk_sanning
        Form89.DataGridView1.Rows(62).Cells(2).Value = Int(10000 * testrad_falsk_sanning / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(62).Cells(3).Value = antalet_kombinationer_grundram - testrad_falsk_sanning
        Form89.DataGridView1.Rows(62).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - testrad_falsk_sanning) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(62).Cells(5).Value = Int(10000 * (testrad_falsk_sanning / antalet_kombinationer_grundram_fast)) / 100
        ' Later filters scan only the rows kept by the layer-5 check.
        antalet_kombinationer_grundram = testrad_falsk_sanning
        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Layer-6 version of the run-length rule; the statistics go to row 63.
    ''' </summary>
    Public Sub Filtrera_etecken_avstand_tal_grundram_f()
        Dim loop_ As Single
        Dim Kontrollrad_etecken As Integer
        Dim testrad_falsk_sanning As Single
        Dim temavstand As Byte
        Dim Returnera_falsk As Byte
        Dim Etecken_tal_i_rad As Byte
        For loop_ = 1 To Module1.antalet_kombinationer_grundram
            Etecken_tal_i_rad = 0
            Returnera_falsk = 0
            For Kontrollrad_etecken = 1 To Module1.spelobjekt
                temavstand = 0
                ' Layer 6 is read in both lookups, so each sign's table value for this position
                ' must be a valid index into the layer-6 flag table.
                If Mid(filtreradenkelrad(loop_), Kontrollrad_etecken, 1) = "1" And antal_Etecken_avstand_grundram(Module1.antal_Etecken_avstand_tabell_grundram(Kontrollrad_etecken, 1, 6), 6) = False Then
                    temavstand = 1
                End If
                If Mid(filtreradenkelrad(loop_), Kontrollrad_etecken, 1) = "2" And antal_Etecken_avstand_grundram(Module1.antal_Etecken_avstand_tabell_grundram(Kontrollrad_etecken, 2, 6), 6) = False Then
                    temavstand = 1
                End If
                If Mid(filtreradenkelrad(loop_), Kontrollrad_etecken, 1) = "3" And antal_Etecken_avstand_grundram(Module1.antal_Etecken_avstand_tabell_grundram(Kontrollrad_etecken, 3, 6), 6) = False Then
                    temavstand = 1
                End If
                ' As in the other layers, a flagged position lengthens the current run and can
                ' raise the longest run at once.
                If temavstand = 1 Then
                    Etecken_tal_i_rad = Etecken_tal_i_rad + 1
                    If Etecken_tal_i_rad > Returnera_falsk Then Returnera_falsk = Etecken_tal_i_rad
                Else
                    If Etecken_tal_i_rad > Returnera_falsk Then Returnera_falsk = Etecken_tal_i_rad
                    Etecken_tal_i_rad = 0
                End If
            Next
            ' The longest run indexes layer 6 of the allowed-run table to decide whether the row
            ' is kept.
            If antal_Etecken_avstand_tal_grundram(Returnera_falsk, 6) = True Then
                testrad_falsk_sanning = testrad_falsk_sanning + 1
                filtreradenkelrad(testrad_falsk_sanning) = filtreradenkelrad(loop_)
            End If
        Next
        ' Row 63 of both grids shows this filter's result.
        DataGridView1.Rows(63).Cells(1).Value = testrad_falsk_sanning
        DataGridView1.Rows(63).Cells(2).Value = Int(10000 * testrad_falsk_sanning / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(63).Cells(3).Value = antalet_kombinationer_grundram - testrad_falsk_sanning
        DataGridView1.Rows(63).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - testrad_falsk_sanning) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(63).Cells(5).Value = Int(10000 * (testrad_falsk_sanning / antalet_kombinationer_grundram_fast)) / 100
        Form89.DataGridView1.Rows(63).Cells(1).Value = testrad_falsk_sanning
        Form89.DataGridView1.Rows(63).Cells(2).Value = Int(10000 * testrad_falsk_sanning / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(63).Cells(3).Value = antalet_kombinationer_grundram - testrad_falsk_sanning
        Form89.DataGridView1.Rows(63).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - testrad_falsk_sanning) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(63).Cells(5).Value = Int(10000 * (testrad_falsk_sanning / antalet_kombinationer_grundram_fast)) / 100
        ' The working count now equals the rows kept by the layer-6 check, and it bounds the loop
        ' of the next filter that runs.
        antalet_kombinationer_grundram = testrad_falsk_sanning
        My.Application.DoEvents()
    End Sub
End Class
