Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps a row only when the number of its positions that score, via slice 4 of
    ''' antal_Etecken_grundram, is itself allowed by antal_Etecken_tal_grundram(…, 4). The e to h
    ''' methods below repeat this with slices 5 to 8 and their own grid rows, so a change to one
    ''' usually belongs in all five.
    ''' </summary>
    Public Sub Filtrera_Etecken_tal_grundram_d()


        ' Reset for every row and raised at most once per position, so it never exceeds
        ' spelobjekt.
        Dim raknare_etecken As Byte
        ' Number of rows kept so far. It also serves as the write slot when kept rows are packed
        ' to the front of filtreradenkelrad.
        Dim icke_filtrerade_rader As Single
        Dim rad As Single

        '------------------- Filtrera Etecken tal grundraden d -----------------
        icke_filtrerade_rader = 0

        ' Reads only the first antalet_kombinationer_grundram entries, so rows left beyond that
        ' count by an earlier filter are ignored.
        For rad = 1 To antalet_kombinationer_grundram

            raknare_etecken = 0

            For k_index = 1 To spelobjekt

                ' The sign at this position picks column 1, 2 or 3 of
                ' antal_Etcken_tabell_grundram, and that entry in turn indexes the flags in
                ' antal_Etecken_grundram. At most one of these three tests can match a position,
                ' and any other character adds nothing. Example: for a row starting "132",
                ' position 1 uses table column 1 and position 2 uses column 3, and each adds 1
                ' only if its looked-up flag is True.
                If Mid$(filtreradenkelrad(rad), k_index, 1) = "1" And antal_Etecken_grundram(antal_Etcken_tabell_grundram(k_index, 1, 4), 4) = True Then raknare_etecken = raknare_etecken + 1
                If Mid$(filtreradenkelrad(rad), k_index, 1) = "2" And antal_Etecken_grundram(antal_Etcken_tabell_grundram(k_index, 2, 4), 4) = True Then raknare_etecken = raknare_etecken + 1
                If Mid$(filtreradenkelrad(rad), k_index, 1) = "3" And antal_Etecken_grundram(antal_Etcken_tabell_grundram(k_index, 3, 4), 4) = True Then raknare_etecken = raknare_etecken + 1

            Next k_index

            ' The total is used as an index, so slice 4 of antal_Etecken_tal_grundram must cover
            ' every value from 0 to spelobjekt.
            If antal_Etecken_tal_grundram(raknare_etecken, 4) = True Then

                icke_filtrerade_rader = icke_filtrerade_rader + 1
                ' Compacting in place works because the write slot never runs ahead of rad, so no
                ' unread row is overwritten. Until the first row is removed, each kept row is
                ' copied onto itself.
                filtreradenkelrad(icke_filtrerade_rader) = filtreradenkelrad(rad)

            End If

        Next rad

        ' All five figures must be written before the count is shrunk below, because cells 2 to 4
        ' use the input count.
        DataGridView1.Rows.Item(45).Cells(1).Value = icke_filtrerade_rader
        ' The percent is truncated, not rounded, to two decimals. Keeping 1234 of 5000 gives
        ' 10000*1234/5000 = 2468, shown as 24.68. Keeping 1 of 3 gives 3333.33, cut to 3333, shown
        ' as 33.33.
        DataGridView1.Rows.Item(45).Cells(2).Value = Int(10000 * icke_filtrerade_rader / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows.Item(45).Cells(3).Value = antalet_kombinationer_grundram - icke_filtrerade_rader
        ' Cells 2 and 4 are truncated separately, so they can sum to less than 100. Keeping 1 of 3
        ' shows 33.33 kept and 66.66 removed.
        DataGridView1.Rows.Item(45).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - icke_filtrerade_rader) / antalet_kombinationer_grundram) / 100
        ' Unlike cells 2 and 4, this divides by antalet_kombinationer_grundram_fast, which nothing
        ' here changes. It therefore measures the kept count against that fixed base rather than
        ' against this step's input.
        DataGridView1.Rows.Item(45).Cells(5).Value = Int(10000 * (icke_filtrerade_rader / antalet_kombinationer_grundram_fast)) / 100

        ' Form89's grid gets the same five values in the same row, so both displays stay in step.
        Form89.DataGridView1.Rows.Item(45).Cells(1).Value = icke_filtrerade_rader
        Form89.DataGridView1.Rows.Item(45).Cells(2).Value = Int(10000 * icke_filtrerade_rader / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows.Item(45).Cells(3).Value = antalet_kombinationer_grundram - icke_filtrerade_rader
        Form89.DataGridView1.Rows.Item(45).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - icke_filtrerade_rader) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows.Item(45).Cells(5).Value = Int(10000 * (icke_filtrerade_rader / antalet_kombinationer_grundram_fast)) / 100

        ' Shrinking the shared count makes the next filter read only the kept rows, so chained
        ' filters narrow the set in the order they are called.
        antalet_kombinationer_grundram = icke_filtrerade_rader
        ' Lets the forms repaint the new figures before control returns to the caller.
        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Same scheme as the d method, but it uses slice 5 of both lookup tables and reports to grid
    ''' row 46.
    ''' </summary>
    Public Sub Filtrera_Etecken_tal_grundram_e()


        Dim raknare_etecken As Byte
        Dim icke_filtrerade_rader As Single
        Dim rad As Single

        '------------------- Filtrera Etecken tal grundraden e -----------------
        icke_filtrerade_rader = 0

        For rad = 1 To antalet_kombinationer_grundram

            raknare_etecken = 0

            For k_index = 1 To spelobjekt

                ' Third index 5 in both lookups ties this pass to the e slice. As before, only the
                ' signs "1", "2" and "3" can raise the tally.
                If Mid$(filtreradenkelrad(rad), k_index, 1) = "1" And antal_Etecken_grundram(antal_Etcken_tabell_grundram(k_index, 1, 5), 5) = True Then raknare_etecken = raknare_etecken + 1
                If Mid$(filtreradenkelrad(rad), k_index, 1) = "2" And antal_Etecken_grundram(antal_Etcken_tabell_grundram(k_index, 2, 5), 5) = True Then raknare_etecken = raknare_etecken + 1
                If Mid$(filtreradenkelrad(rad), k_index, 1) = "3" And antal_Etecken_grundram(antal_Etcken_tabell_grundram(k_index, 3, 5), 5) = True Then raknare_etecken = raknare_etecken + 1

            Next k_index

            ' Slice 5 of antal_Etecken_tal_grundram must have an entry for each tally from 0 to
            ' spelobjekt.
            If antal_Etecken_tal_grundram(raknare_etecken, 5) = True Then

                icke_filtrerade_rader = icke_filtrerade_rader + 1
                ' Same in-place compaction as the d method, so rows are kept in their original
                ' order.
                filtreradenkelrad(icke_filtrerade_rader) = filtreradenkelrad(rad)

            End If

        Next rad

        ' Written while antalet_kombinationer_grundram still holds this step's input size.
        DataGridView1.Rows.Item(46).Cells(1).Value = icke_filtrerade_rader
        DataGridView1.Rows.Item(46).Cells(2).Value = Int(10000 * icke_filtrerade_rader / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows.Item(46).Cells(3).Value = antalet_kombinationer_grundram - icke_filtrerade_rader
        DataGridView1.Rows.Item(46).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - icke_filtrerade_rader) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows.Item(46).Cells(5).Value = Int(10000 * (icke_filtrerade_rader / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows.Item(46).Cells(1).Value = icke_filtrerade_rader
        Form89.DataGridView1.Rows.Item(46).Cells(2).Value = Int(10000 * icke_filtrerade_rader / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows.Item(46).Cells(3).Value = antalet_kombinationer_grundram - icke_filtrerade_rader
        Form89.DataGridView1.Rows.Item(46).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - icke_filtrerade_rader) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows.Item(46).Cells(5).Value = Int(10000 * (icke_filtrerade_rader / antalet_kombinationer_grundram_fast)) / 100

        ' From here on, only the rows kept by this filter are visible to later filters.
        antalet_kombinationer_grundram = icke_filtrerade_rader
        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Same scheme as the d method, but it uses slice 6 of both lookup tables and reports to grid
    ''' row 47.
    ''' </summary>
    Public Sub Filtrera_Etecken_tal_grundram_f()


        Dim raknare_etecken As Byte
        Dim icke_filtrerade_rader As Single
        Dim rad As Single

        '------------------- Filtrera Etecken tal grundraden f -----------------
        icke_filtrerade_rader = 0

        For rad = 1 To antalet_kombinationer_grundram

            raknare_etecken = 0

            For k_index = 1 To spelobjekt

                ' A position scores only if its own sign's table entry points at a True flag in
                ' slice 6.
                If Mid$(filtreradenkelrad(rad), k_index, 1) = "1" And antal_Etecken_grundram(antal_Etcken_tabell_grundram(k_index, 1, 6), 6) = True Then raknare_etecken = raknare_etecken + 1
                If Mid$(filtreradenkelrad(rad), k_index, 1) = "2" And antal_Etecken_grundram(antal_Etcken_tabell_grundram(k_index, 2, 6), 6) = True Then raknare_etecken = raknare_etecken + 1
                If Mid$(filtreradenkelrad(rad), k_index, 1) = "3" And antal_Etecken_grundram(antal_Etcken_tabell_grundram(k_index, 3, 6), 6) = True Then raknare_etecken = raknare_etecken + 1

            Next k_index

            ' Tally checked against slice 6 of the allowed-count table.
            If antal_Etecken_tal_grundram(raknare_etecken, 6) = True Then

                icke_filtrerade_rader = icke_filtrerade_rader + 1
                filtreradenkelrad(icke_filtrerade_rader) = filtreradenkelrad(rad)

            End If

        Next rad

        ' Same five statistics as the other filters, computed against this step's input count
        ' before it is replaced.
        DataGridView1.Rows.Item(47).Cells(1).Value = icke_filtrerade_rader
        DataGridView1.Rows.Item(47).Cells(2).Value = Int(10000 * icke_filtrerade_rader / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows.Item(47).Cells(3).Value = antalet_kombinationer_grundram - icke_filtrerade_rader
        DataGridView1.Rows.Item(47).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - icke_filtrerade_rader) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows.Item(47).Cells(5).Value = Int(10000 * (icke_filtrerade_rader / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows.Item(47).Cells(1).Value = icke_filtrerade_rader
        Form89.DataGridView1.Rows.Item(47).Cells(2).Value = Int(10000 * icke_filtrerade_rader / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows.Item(47).Cells(3).Value = antalet_kombinationer_grundram - icke_filtrerade_rader
        Form89.DataGridView1.Rows.Item(47).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - icke_filtrerade_rader) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows.Item(47).Cells(5).Value = Int(10000 * (icke_filtrerade_rader / antalet_kombinationer_grundram_fast)) / 100

        ' The new count becomes the input size for whichever filter runs next.
        antalet_kombinationer_grundram = icke_filtrerade_rader
        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Same scheme as the d method, but it uses slice 7 of both lookup tables and reports to grid
    ''' row 48.
    ''' </summary>
    Public Sub Filtrera_Etecken_tal_grundram_g()


        Dim raknare_etecken As Byte
        Dim icke_filtrerade_rader As Single
        Dim rad As Single

        '------------------- Filtrera Etecken tal grundraden g -----------------
        icke_filtrerade_rader = 0

        For rad = 1 To antalet_kombinationer_grundram

            raknare_etecken = 0

            For k_index = 1 To spelobjekt

                ' Slice 7 lookups. The tally rises by one for each position whose sign maps to a
                ' True flag.
                If Mid$(filtreradenkelrad(rad), k_index, 1) = "1" And antal_Etecken_grundram(antal_Etcken_tabell_grundram(k_index, 1, 7), 7) = True Then raknare_etecken = raknare_etecken + 1
                If Mid$(filtreradenkelrad(rad), k_index, 1) = "2" And antal_Etecken_grundram(antal_Etcken_tabell_grundram(k_index, 2, 7), 7) = True Then raknare_etecken = raknare_etecken + 1
                If Mid$(filtreradenkelrad(rad), k_index, 1) = "3" And antal_Etecken_grundram(antal_Etcken_tabell_grundram(k_index, 3, 7), 7) = True Then raknare_etecken = raknare_etecken + 1

            Next k_index

            ' Rows whose tally is not flagged True in slice 7 are dropped, simply by not being
            ' copied forward.
            If antal_Etecken_tal_grundram(raknare_etecken, 7) = True Then

                icke_filtrerade_rader = icke_filtrerade_rader + 1
                filtreradenkelrad(icke_filtrerade_rader) = filtreradenkelrad(rad)

            End If

        Next rad

        ' Grid row 48 receives this step's kept and removed figures.
        DataGridView1.Rows.Item(48).Cells(1).Value = icke_filtrerade_rader
        DataGridView1.Rows.Item(48).Cells(2).Value = Int(10000 * icke_filtrerade_rader / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows.Item(48).Cells(3).Value = antalet_kombinationer_grundram - icke_filtrerade_rader
        DataGridView1.Rows.Item(48).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - icke_filtrerade_rader) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows.Item(48).Cells(5).Value = Int(10000 * (icke_filtrerade_rader / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows.Item(48).Cells(1).Value = icke_filtrerade_rader
        Form89.DataGridView1.Rows.Item(48).Cells(2).Value = Int(10000 * icke_filtrerade_rader / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows.Item(48).Cells(3).Value = antalet_kombinationer_grundram - icke_filtrerade_rader
        Form89.DataGridView1.Rows.Item(48).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - icke_filtrerade_rader) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows.Item(48).Cells(5).Value = Int(10000 * (icke_filtrerade_rader / antalet_kombinationer_grundram_fast)) / 100

        antalet_kombinationer_grundram = icke_filtrerade_rader
        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Same scheme as the d method, but it uses slice 8 of both lookup tables and reports to grid
    ''' row 49.
    ''' </summary>
    Public Sub Filtrera_Etecken_tal_grundram_h()


        Dim raknare_etecken As Byte
        Dim icke_filtrerade_rader As Single
        Dim rad As Single

        '------------------- Filtrera Etecken tal grundraden h -----------------
        icke_filtrerade_rader = 0

        For rad = 1 To antalet_kombinationer_grundram

            raknare_etecken = 0

            For k_index = 1 To spelobjekt

                ' Slice 8 lookups. For example, in a row of 13 signs where three positions hit
                ' True flags, the tally ends at 3.
                If Mid$(filtreradenkelrad(rad), k_index, 1) = "1" And antal_Etecken_grundram(antal_Etcken_tabell_grundram(k_index, 1, 8), 8) = True Then raknare_etecken = raknare_etecken + 1
                If Mid$(filtreradenkelrad(rad), k_index, 1) = "2" And antal_Etecken_grundram(antal_Etcken_tabell_grundram(k_index, 2, 8), 8) = True Then raknare_etecken = raknare_etecken + 1
                If Mid$(filtreradenkelrad(rad), k_index, 1) = "3" And antal_Etecken_grundram(antal_Etcken_tabell_grundram(k_index, 3, 8), 8) = True Then raknare_etecken = raknare_etecken + 1

            Next k_index

            ' Continuing that example, the row is kept only if antal_Etecken_tal_grundram(3, 8) is
            ' True.
            If antal_Etecken_tal_grundram(raknare_etecken, 8) = True Then

                icke_filtrerade_rader = icke_filtrerade_rader + 1
                filtreradenkelrad(icke_filtrerade_rader) = filtreradenkelrad(rad)

            End If

        Next rad

        ' Statistics for grid row 49 use the count from before this filter.
        DataGridView1.Rows.Item(49).Cells(1).Value = icke_filtrerade_rader
        DataGridView1.Rows.Item(49).Cells(2).Value = Int(10000 * icke_filtrerade_rader / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows.Item(49).Cells(3).Value = antalet_kombinationer_grundram - icke_filtrerade_rader
        DataGridView1.Rows.Item(49).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - icke_filtrerade_rader) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows.Item(49).Cells(5).Value = Int(10000 * (icke_filtrerade_rader / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows.Item(49).Cells(1).Value = icke_filtrerade_rader
        Form89.DataGridView1.Rows.Item(49).Cells(2).Value = Int(10000 * icke_filtrerade_rader / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows.Item(49).Cells(3).Value = antalet_kombinationer_grundram - icke_filtrerade_rader
        Form89.DataGridView1.Rows.Item(49).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - icke_filtrerade_rader) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows.Item(49).Cells(5).Value = Int(10000 * (icke_filtrerade_rader / antalet_kombinationer_grundram_fast)) / 100

        ' The count shrinks only after both grids are filled.
        antalet_kombinationer_grundram = icke_filtrerade_rader
        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Keeps a row when sorterade_kombinationer_grundram is True at the position indexed by
    ''' StrCount of the row for "1", "2" and "3", in that order, so each row is decided by a single
    ''' lookup. The result goes to grid row 39.
    ''' </summary>
    Public Sub Filtrera_kombinationer_grundram()


        Dim icke_filtrerade_rader As Single
        Dim rad As Single

        '------------------- Filtrera hela lagen i kombinationerna -------------
        icke_filtrerade_rader = 0
        For rad = 1 To antalet_kombinationer_grundram

            ' Each of the three StrCount results becomes an array index, so the array's bounds
            ' must reach the largest value StrCount returns for these rows.
            If sorterade_kombinationer_grundram(StrCount(filtreradenkelrad(rad), "1"), StrCount(filtreradenkelrad(rad), "2"), StrCount(filtreradenkelrad(rad), "3")) = True Then

                icke_filtrerade_rader = icke_filtrerade_rader + 1
                ' Packs kept rows to the front in place, exactly as the other filters do.
                filtreradenkelrad(icke_filtrerade_rader) = filtreradenkelrad(rad)

            End If

        Next rad

        ' Written before the count changes, so the percentages describe this step alone.
        DataGridView1.Rows.Item(39).Cells(1).Value = icke_filtrerade_rader
        DataGridView1.Rows.Item(39).Cells(2).Value = Int(10000 * icke_filtrerade_rader / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows.Item(39).Cells(3).Value = antalet_kombinationer_grundram - icke_filtrerade_rader
        DataGridView1.Rows.Item(39).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - icke_filtrerade_rader) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows.Item(39).Cells(5).Value = Int(10000 * (icke_filtrerade_rader / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows.Item(39).Cells(1).Value = icke_filtrerade_rader
        Form89.DataGridView1.Rows.Item(39).Cells(2).Value = Int(10000 * icke_filtrerade_rader / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows.Item(39).Cells(3).Value = antalet_kombinationer_grundram - icke_filtrerade_rader
        Form89.DataGridView1.Rows.Item(39).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - icke_filtrerade_rader) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows.Item(39).Cells(5).Value = Int(10000 * (icke_filtrerade_rader / antalet_kombinationer_grundram_fast)) / 100

        ' Later filters now see only rows whose sign combination was flagged True.
        antalet_kombinationer_grundram = icke_filtrerade_rader
        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Counts how many distinct patterns appear among all windows of four consecutive signs in a
    ''' row, and keeps the row when antal_tkn4_grundram allows that number. The result goes to grid
    ''' row 38.
    ''' </summary>
    Public Sub Filtrera_tkn4_grundram()

        ' Seen-set for four-sign patterns. Each index from 0 to 3 holds one sign, which covers "1"
        ' to "3" and also the 0 that Val returns for a blank or non-digit character.
        Dim sorterad_tak_sex_grundram(3, 3, 3, 3) As Boolean

        Dim icke_filtrerade_rader As Single
        Dim rad As Single

        ' antal_rad_index counts distinct windows, so it never exceeds spelobjekt - 3.
        Dim rad_index_1, rad_index_2, rad_index_3, rad_index_4, antal_rad_index As Byte

        '----------------- Filtrera transformation av 4 spelobjekt i rad -----------

        icke_filtrerade_rader = 0

        For rad = 1 To antalet_kombinationer_grundram


            antal_rad_index = 0
            ' ReDim without Preserve rebuilds the array with every flag False, so patterns seen in
            ' one row do not count against the next.
            ReDim sorterad_tak_sex_grundram(3, 3, 3, 3)

            ' There are spelobjekt - 3 windows. With fewer than four positions the loop does not
            ' run, and the count stays 0.
            For k_index = 1 To spelobjekt - 3

                ' Val turns each sign character into its digit, so "1", "2" and "3" become indexes
                ' 1, 2 and 3.
                rad_index_1 = Val(Mid$(filtreradenkelrad(rad), k_index, 1))
                rad_index_2 = Val(Mid$(filtreradenkelrad(rad), k_index + 1, 1))
                rad_index_3 = Val(Mid$(filtreradenkelrad(rad), k_index + 2, 1))
                rad_index_4 = Val(Mid$(filtreradenkelrad(rad), k_index + 3, 1))

                ' Runs once for every window of every row, keeping the UI responsive during long
                ' passes at some cost in speed.
                My.Application.DoEvents()

                ' Only the first occurrence of a pattern is counted. Example: "1213121" has
                ' windows 1213, 2131, 1312 and 3121, all different, so the count is 4. "1111111"
                ' repeats 1111 and counts 1.
                If sorterad_tak_sex_grundram(rad_index_1, rad_index_2, rad_index_3, rad_index_4) = False Then

                    sorterad_tak_sex_grundram(rad_index_1, rad_index_2, rad_index_3, rad_index_4) = True
                    antal_rad_index = antal_rad_index + 1

                End If

            Next k_index

            ' antal_tkn4_grundram needs an entry for every count from 0 to spelobjekt - 3.
            If antal_tkn4_grundram(antal_rad_index) = True Then

                icke_filtrerade_rader = icke_filtrerade_rader + 1
                filtreradenkelrad(icke_filtrerade_rader) = filtreradenkelrad(rad)

            End If

        Next rad

        ' Grid row 38 is filled while the input count is still intact.
        DataGridView1.Rows.Item(38).Cells(1).Value = icke_filtrerade_rader
        DataGridView1.Rows.Item(38).Cells(2).Value = Int(10000 * icke_filtrerade_rader / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows.Item(38).Cells(3).Value = antalet_kombinationer_grundram - icke_filtrerade_rader
        DataGridView1.Rows.Item(38).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - icke_filtrerade_rader) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows.Item(38).Cells(5).Value = Int(10000 * (icke_filtrerade_rader / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows.Item(38).Cells(1).Value = icke_filtrerade_rader
        Form89.DataGridView1.Rows.Item(38).Cells(2).Value = Int(10000 * icke_filtrerade_rader / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows.Item(38).Cells(3).Value = antalet_kombinationer_grundram - icke_filtrerade_rader
        Form89.DataGridView1.Rows.Item(38).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - icke_filtrerade_rader) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows.Item(38).Cells(5).Value = Int(10000 * (icke_filtrerade_rader / antalet_kombinationer_grundram_fast)) / 100

        ' The kept rows become the input for the next filter.
        antalet_kombinationer_grundram = icke_filtrerade_rader
        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Three-sign version of the method above. It uses windows of three, antal_tkn3_grundram and
    ''' grid row 37.
    ''' </summary>
    Public Sub Filtrera_tkn3_grundram()

        ' Seen-set for three-sign patterns, indexed the same way as the four-sign array, including
        ' index 0 for non-digits.
        Dim sorterad_tak_tre_grundram(3, 3, 3) As Boolean

        Dim icke_filtrerade_rader As Single
        Dim rad As Single

        Dim rad_index_1, rad_index_2, rad_index_3, antal_rad_index As Byte

        '----------------- Filtrera transformation av 3 spelobjekt i rad -----------

        icke_filtrerade_rader = 0

        For rad = 1 To antalet_kombinationer_grundram

            antal_rad_index = 0
            ' Cleared for each row so that distinct patterns are counted per row.
            ReDim sorterad_tak_tre_grundram(3, 3, 3)

            ' There are spelobjekt - 2 windows. With fewer than three positions none are examined,
            ' and the count stays 0.
            For k_index = 1 To spelobjekt - 2

                rad_index_1 = Val(Mid$(filtreradenkelrad(rad), k_index, 1))
                rad_index_2 = Val(Mid$(filtreradenkelrad(rad), k_index + 1, 1))
                rad_index_3 = Val(Mid$(filtreradenkelrad(rad), k_index + 2, 1))

                My.Application.DoEvents()

                ' Example: "12312" gives windows 123, 231 and 312, so the count is 3. "121212"
                ' gives 121, 212, 121 and 212, so the count is 2.
                If sorterad_tak_tre_grundram(rad_index_1, rad_index_2, rad_index_3) = False Then

                    sorterad_tak_tre_grundram(rad_index_1, rad_index_2, rad_index_3) = True
                    antal_rad_index = antal_rad_index + 1

                End If

            Next k_index

            ' antal_tkn3_grundram must cover every count from 0 to spelobjekt - 2.
            If antal_tkn3_grundram(antal_rad_index) = True Then

                icke_filtrerade_rader = icke_filtrerade_rader + 1
                filtreradenkelrad(icke_filtrerade_rader) = filtreradenkelrad(rad)

            End If

        Next rad

        ' Grid row 37 statistics are based on this step's input count.
        DataGridView1.Rows.Item(37).Cells(1).Value = icke_filtrerade_rader
        DataGridView1.Rows.Item(37).Cells(2).Value = Int(10000 * icke_filtrerade_rader / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows.Item(37).Cells(3).Value = antalet_kombinationer_grundram - icke_filtrerade_rader
        DataGridView1.Rows.Item(37).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - icke_filtrerade_rader) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows.Item(37).Cells(5).Value = Int(10000 * (icke_filtrerade_rader / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows.Item(37).Cells(1).Value = icke_filtrerade_rader
        Form89.DataGridView1.Rows.Item(37).Cells(2).Value = Int(10000 * icke_filtrerade_rader / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows.Item(37).Cells(3).Value = antalet_kombinationer_grundram - icke_filtrerade_rader
        Form89.DataGridView1.Rows.Item(37).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - icke_filtrerade_rader) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows.Item(37).Cells(5).Value = Int(10000 * (icke_filtrerade_rader / antalet_kombinationer_grundram_fast)) / 100

        ' Shrinking the count here completes the filter, and later passes read only the packed
        ' front of filtreradenkelrad.
        antalet_kombinationer_grundram = icke_filtrerade_rader
        My.Application.DoEvents()

    End Sub

End Class
