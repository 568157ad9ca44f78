Partial Public Class Form17
    Inherits System.Windows.Forms.Form

#Region "Filtrera_26_3"

    ''' <summary>
    ''' Keeps only the rows of filtreradenkelrad whose pattern of marked signs passes slot 8 of
    ''' total_antal_uppkomster_total_grundram. It then records the result in grid row 129 and
    ''' shrinks antalet_kombinationer_grundram to the kept count. Each filter reads the count left
    ''' by the one before, so running these methods in sequence narrows the same list step by step.
    ''' </summary>
    Public Sub Filtrera_antal_uppkomster_total_grundram_h()
        ' e is both the write index and the kept count. It never exceeds j, so copying a kept row
        ' down to slot e never overwrites a row that has not been read yet.
        Dim e As Single
        Dim j As Single
        Dim i As Byte
        Dim st_i As String

        ' For evaluates its upper bound once, so the loop walks the count this filter started
        ' with. The count is replaced only after the loop.
        For j = 1 To antalet_kombinationer_grundram

            ' The leading "-" gives a marked first sign a "-" on its left. A run of marks at the
            ' start of the row therefore forms the same "-x" pair as a run further in.
            st_i = "-" & filtreradenkelrad(j)

            ' Because of the prefix, st_i position s+1 mirrors row position s. Sign 1, 2 or 3 at
            ' position s is looked up through antal_Etecken_uppkomst_tabell_grundram(s, sign, 8),
            ' whose value picks the Boolean in antal_Etecken_uppkomst_grundram for slot 8. True
            ' marks the position "x" and False marks it "-".
            For s = 1 To spelobjekt

                ' And does not short-circuit, so all six lookups run for every position, whatever
                ' the sign. Each table entry for signs 1 to 3 must therefore index a valid
                ' element. A character other than 1, 2 or 3 keeps its own value in st_i and is
                ' neither mark.
                If Mid(filtreradenkelrad(j), s, 1) = "1" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(s, 1, 8), 8) = False Then Mid(st_i, s + 1, 1) = "-"
                If Mid(filtreradenkelrad(j), s, 1) = "2" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(s, 2, 8), 8) = False Then Mid(st_i, s + 1, 1) = "-"
                If Mid(filtreradenkelrad(j), s, 1) = "3" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(s, 3, 8), 8) = False Then Mid(st_i, s + 1, 1) = "-"

                If Mid(filtreradenkelrad(j), s, 1) = "1" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(s, 1, 8), 8) = True Then Mid(st_i, s + 1, 1) = "x"
                If Mid(filtreradenkelrad(j), s, 1) = "2" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(s, 2, 8), 8) = True Then Mid(st_i, s + 1, 1) = "x"
                If Mid(filtreradenkelrad(j), s, 1) = "3" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(s, 3, 8), 8) = True Then Mid(st_i, s + 1, 1) = "x"

            Next

            ' Each "-x" pair in st_i starts a run of consecutive marked positions. For row "1211"
            ' with positions 1, 3 and 4 marked, st_i is "-x-xx", which has two such pairs. The
            ' value from StrCount becomes the row index into the acceptance table.
            i = StrCount(st_i, "-x")

            ' DoEvents lets queued window events run once per row, so a handler that sets avbryt
            ' is seen at the check. Leaving here means rows up to e are already overwritten, while
            ' antalet_kombinationer_grundram and both grids keep their old values.
            Application.DoEvents()
            If avbryt = True Then Exit Sub

            Application.DoEvents()
            ' A row passes when the slot 8 entry for its value of i is True. Passing rows are
            ' packed to the front in their original order.
            If total_antal_uppkomster_total_grundram(i, 8) = True Then

                e = e + 1
                filtreradenkelrad(e) = filtreradenkelrad(j)

            End If

        Next

        Application.DoEvents()
        ' The statistics are written before the count is replaced, so
        ' antalet_kombinationer_grundram here still holds the count this filter received.
        DataGridView1.Rows(129).Cells(1).Value = e
        ' Int(10000 * x) / 100 truncates a percentage to two decimals. Keeping 3 of 7 rows gives
        ' 30000 / 7 = 4285.71, Int makes 4285, and the cell shows 42.85. The removed share comes
        ' out as 57.14, so the two cells can sum to less than 100.
        DataGridView1.Rows(129).Cells(2).Value = Int(10000 * e / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(129).Cells(3).Value = antalet_kombinationer_grundram - e
        DataGridView1.Rows(129).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - e) / antalet_kombinationer_grundram) / 100
        ' The base here is antalet_kombinationer_grundram_fast, which this method never changes.
        ' Cells 2 and 4 are instead relative to the count this filter received.
        DataGridView1.Rows(129).Cells(5).Value = Int(10000 * (e / antalet_kombinationer_grundram_fast)) / 100
        Form89.DataGridView1.Rows(129).Cells(1).Value = e
        Form89.DataGridView1.Rows(129).Cells(2).Value = Int(10000 * e / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(129).Cells(3).Value = antalet_kombinationer_grundram - e
        Form89.DataGridView1.Rows(129).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - e) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(129).Cells(5).Value = Int(10000 * (e / antalet_kombinationer_grundram_fast)) / 100
        ' Later filters read this as the number of valid rows. Slots past e still hold old rows.
        antalet_kombinationer_grundram = e
        Application.DoEvents()


    End Sub

    ''' <summary>
    ''' Same filter as the slot 8 method, but it uses slot 7 in every lookup and writes grid row
    ''' 128. The grid row is always the slot plus 121.
    ''' </summary>
    Public Sub Filtrera_antal_uppkomster_total_grundram_g()
        Dim e As Single
        ' e and j are Single, which stores whole numbers exactly only up to 16,777,216, so counts
        ' stay exact only within that range.
        Dim j As Single
        Dim i As Byte
        Dim st_i As String

        For j = 1 To antalet_kombinationer_grundram

            st_i = "-" & filtreradenkelrad(j)

            For s = 1 To spelobjekt

                ' For row "13", if the slot 7 entry for sign 1 at position 1 is True and the entry
                ' for sign 3 at position 2 is False, st_i becomes "-x-", with one "-x" pair.
                If Mid(filtreradenkelrad(j), s, 1) = "1" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(s, 1, 7), 7) = False Then Mid(st_i, s + 1, 1) = "-"
                If Mid(filtreradenkelrad(j), s, 1) = "2" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(s, 2, 7), 7) = False Then Mid(st_i, s + 1, 1) = "-"
                If Mid(filtreradenkelrad(j), s, 1) = "3" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(s, 3, 7), 7) = False Then Mid(st_i, s + 1, 1) = "-"

                If Mid(filtreradenkelrad(j), s, 1) = "1" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(s, 1, 7), 7) = True Then Mid(st_i, s + 1, 1) = "x"
                If Mid(filtreradenkelrad(j), s, 1) = "2" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(s, 2, 7), 7) = True Then Mid(st_i, s + 1, 1) = "x"
                If Mid(filtreradenkelrad(j), s, 1) = "3" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(s, 3, 7), 7) = True Then Mid(st_i, s + 1, 1) = "x"

            Next

            i = StrCount(st_i, "-x")

            Application.DoEvents()
            ' Returning here skips both grid updates, so row 128 keeps whatever it held before
            ' this call.
            If avbryt = True Then Exit Sub

            Application.DoEvents()
            If total_antal_uppkomster_total_grundram(i, 7) = True Then

                e = e + 1
                ' Overwriting the slot at e is harmless because that slot has already been read,
                ' since e never exceeds j.
                filtreradenkelrad(e) = filtreradenkelrad(j)

            End If

        Next

        Application.DoEvents()
        DataGridView1.Rows(128).Cells(1).Value = e
        DataGridView1.Rows(128).Cells(2).Value = Int(10000 * e / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(128).Cells(3).Value = antalet_kombinationer_grundram - e
        DataGridView1.Rows(128).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - e) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(128).Cells(5).Value = Int(10000 * (e / antalet_kombinationer_grundram_fast)) / 100
        Form89.DataGridView1.Rows(128).Cells(1).Value = e
        Form89.DataGridView1.Rows(128).Cells(2).Value = Int(10000 * e / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(128).Cells(3).Value = antalet_kombinationer_grundram - e
        Form89.DataGridView1.Rows(128).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - e) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(128).Cells(5).Value = Int(10000 * (e / antalet_kombinationer_grundram_fast)) / 100
        ' From here on the list and its count reflect slot 7 as well.
        antalet_kombinationer_grundram = e
        Application.DoEvents()


    End Sub

    ''' <summary>
    ''' Same filter applied with slot 6, and the results go to grid row 127.
    ''' </summary>
    Public Sub Filtrera_antal_uppkomster_total_grundram_f()
        Dim e As Single
        Dim j As Single
        ' i is a Byte, so under default overflow checking a StrCount value above 255 raises
        ' OverflowException when assigned.
        Dim i As Byte
        Dim st_i As String

        For j = 1 To antalet_kombinationer_grundram

            st_i = "-" & filtreradenkelrad(j)

            For s = 1 To spelobjekt

                If Mid(filtreradenkelrad(j), s, 1) = "1" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(s, 1, 6), 6) = False Then Mid(st_i, s + 1, 1) = "-"
                If Mid(filtreradenkelrad(j), s, 1) = "2" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(s, 2, 6), 6) = False Then Mid(st_i, s + 1, 1) = "-"
                If Mid(filtreradenkelrad(j), s, 1) = "3" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(s, 3, 6), 6) = False Then Mid(st_i, s + 1, 1) = "-"

                If Mid(filtreradenkelrad(j), s, 1) = "1" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(s, 1, 6), 6) = True Then Mid(st_i, s + 1, 1) = "x"
                If Mid(filtreradenkelrad(j), s, 1) = "2" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(s, 2, 6), 6) = True Then Mid(st_i, s + 1, 1) = "x"
                If Mid(filtreradenkelrad(j), s, 1) = "3" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(s, 3, 6), 6) = True Then Mid(st_i, s + 1, 1) = "x"

            Next

            ' The count of "-x" pairs, not the number of marked positions, selects the acceptance
            ' entry. "-xxx" and "-x-x-x" both have three marks but give different values.
            i = StrCount(st_i, "-x")

            Application.DoEvents()
            If avbryt = True Then Exit Sub

            Application.DoEvents()
            ' total_antal_uppkomster_total_grundram must have slot 6 entries for every value i can
            ' take, starting from 0 for a row with no marks.
            If total_antal_uppkomster_total_grundram(i, 6) = True Then

                e = e + 1
                filtreradenkelrad(e) = filtreradenkelrad(j)

            End If

        Next

        Application.DoEvents()
        DataGridView1.Rows(127).Cells(1).Value = e
        DataGridView1.Rows(127).Cells(2).Value = Int(10000 * e / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(127).Cells(3).Value = antalet_kombinationer_grundram - e
        DataGridView1.Rows(127).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - e) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(127).Cells(5).Value = Int(10000 * (e / antalet_kombinationer_grundram_fast)) / 100
        Form89.DataGridView1.Rows(127).Cells(1).Value = e
        Form89.DataGridView1.Rows(127).Cells(2).Value = Int(10000 * e / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(127).Cells(3).Value = antalet_kombinationer_grundram - e
        Form89.DataGridView1.Rows(127).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - e) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(127).Cells(5).Value = Int(10000 * (e / antalet_kombinationer_grundram_fast)) / 100
        ' The next filter in the chain starts from this reduced count.
        antalet_kombinationer_grundram = e
        Application.DoEvents()


    End Sub

    ''' <summary>
    ''' Same filter applied with slot 5, and the results go to grid row 126.
    ''' </summary>
    Public Sub Filtrera_antal_uppkomster_total_grundram_e()
        Dim e As Single
        Dim j As Single
        Dim i As Byte
        Dim st_i As String

        For j = 1 To antalet_kombinationer_grundram

            st_i = "-" & filtreradenkelrad(j)

            For s = 1 To spelobjekt

                ' The middle index is the sign itself, so each position has three separate entries
                ' per slot, one for each of 1, 2 and 3.
                If Mid(filtreradenkelrad(j), s, 1) = "1" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(s, 1, 5), 5) = False Then Mid(st_i, s + 1, 1) = "-"
                If Mid(filtreradenkelrad(j), s, 1) = "2" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(s, 2, 5), 5) = False Then Mid(st_i, s + 1, 1) = "-"
                If Mid(filtreradenkelrad(j), s, 1) = "3" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(s, 3, 5), 5) = False Then Mid(st_i, s + 1, 1) = "-"

                If Mid(filtreradenkelrad(j), s, 1) = "1" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(s, 1, 5), 5) = True Then Mid(st_i, s + 1, 1) = "x"
                If Mid(filtreradenkelrad(j), s, 1) = "2" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(s, 2, 5), 5) = True Then Mid(st_i, s + 1, 1) = "x"
                If Mid(filtreradenkelrad(j), s, 1) = "3" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(s, 3, 5), 5) = True Then Mid(st_i, s + 1, 1) = "x"

            Next

            i = StrCount(st_i, "-x")

            Application.DoEvents()
            If avbryt = True Then Exit Sub

            Application.DoEvents()
            ' Slot 5 of the acceptance table decides this row alone; the other slots are used only
            ' by their own methods.
            If total_antal_uppkomster_total_grundram(i, 5) = True Then

                e = e + 1
                filtreradenkelrad(e) = filtreradenkelrad(j)

            End If

        Next

        Application.DoEvents()
        DataGridView1.Rows(126).Cells(1).Value = e
        ' Keeping 1 of 3 rows gives 10000 / 3 = 3333.33, which is truncated to 3333 and shown as
        ' 33.33. The removed share is shown as 66.66.
        DataGridView1.Rows(126).Cells(2).Value = Int(10000 * e / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(126).Cells(3).Value = antalet_kombinationer_grundram - e
        DataGridView1.Rows(126).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - e) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(126).Cells(5).Value = Int(10000 * (e / antalet_kombinationer_grundram_fast)) / 100
        Form89.DataGridView1.Rows(126).Cells(1).Value = e
        Form89.DataGridView1.Rows(126).Cells(2).Value = Int(10000 * e / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(126).Cells(3).Value = antalet_kombinationer_grundram - e
        Form89.DataGridView1.Rows(126).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - e) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(126).Cells(5).Value = Int(10000 * (e / antalet_kombinationer_grundram_fast)) / 100
        ' Replacing the count last keeps the percentages above relative to the pre-filter total.
        antalet_kombinationer_grundram = e
        Application.DoEvents()


    End Sub

    ''' <summary>
    ''' Same filter applied with slot 4, and the results go to grid row 125, the lowest row these
    ''' methods use.
    ''' </summary>
    Public Sub Filtrera_antal_uppkomster_total_grundram_d()
        Dim e As Single
        Dim j As Single
        Dim i As Byte
        Dim st_i As String

        For j = 1 To antalet_kombinationer_grundram

            st_i = "-" & filtreradenkelrad(j)

            For s = 1 To spelobjekt

                If Mid(filtreradenkelrad(j), s, 1) = "1" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(s, 1, 4), 4) = False Then Mid(st_i, s + 1, 1) = "-"
                If Mid(filtreradenkelrad(j), s, 1) = "2" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(s, 2, 4), 4) = False Then Mid(st_i, s + 1, 1) = "-"
                If Mid(filtreradenkelrad(j), s, 1) = "3" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(s, 3, 4), 4) = False Then Mid(st_i, s + 1, 1) = "-"

                If Mid(filtreradenkelrad(j), s, 1) = "1" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(s, 1, 4), 4) = True Then Mid(st_i, s + 1, 1) = "x"
                If Mid(filtreradenkelrad(j), s, 1) = "2" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(s, 2, 4), 4) = True Then Mid(st_i, s + 1, 1) = "x"
                If Mid(filtreradenkelrad(j), s, 1) = "3" And antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(s, 3, 4), 4) = True Then Mid(st_i, s + 1, 1) = "x"

            Next

            i = StrCount(st_i, "-x")

            Application.DoEvents()
            If avbryt = True Then Exit Sub

            Application.DoEvents()
            ' Rows whose slot 4 entry for i is False are dropped by not being copied. Nothing else
            ' is removed from the array.
            If total_antal_uppkomster_total_grundram(i, 4) = True Then

                e = e + 1
                ' Kept rows keep their relative order, so a later filter sees the same sequence
                ' minus the dropped rows.
                filtreradenkelrad(e) = filtreradenkelrad(j)

            End If

        Next

        Application.DoEvents()
        DataGridView1.Rows(125).Cells(1).Value = e
        DataGridView1.Rows(125).Cells(2).Value = Int(10000 * e / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(125).Cells(3).Value = antalet_kombinationer_grundram - e
        DataGridView1.Rows(125).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - e) / antalet_kombinationer_grundram) / 100
        ' With 500 rows kept and antalet_kombinationer_grundram_fast at 2000, 10000 * 0.25 gives
        ' 2500, shown as 25.
        DataGridView1.Rows(125).Cells(5).Value = Int(10000 * (e / antalet_kombinationer_grundram_fast)) / 100
        Form89.DataGridView1.Rows(125).Cells(1).Value = e
        Form89.DataGridView1.Rows(125).Cells(2).Value = Int(10000 * e / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(125).Cells(3).Value = antalet_kombinationer_grundram - e
        Form89.DataGridView1.Rows(125).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - e) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(125).Cells(5).Value = Int(10000 * (e / antalet_kombinationer_grundram_fast)) / 100
        ' After this, only filtreradenkelrad slots 1 through e count as the current list.
        antalet_kombinationer_grundram = e
        Application.DoEvents()


    End Sub

#End Region

End Class
