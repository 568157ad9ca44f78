Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Point-total filter using column 2 of the weighted table. Each surviving row is scored by
    ''' adding, position by position, the points its outcome earns, and only rows whose total falls
    ''' inside the inclusive range stored at index 2 of the min and max arrays are kept. Kept rows
    ''' are packed to the front of filtreradenkelrad and antalet_kombinationer_grundram is reduced
    ''' to their count, so the next filter called sees only the survivors. Methods _c to _h repeat
    ''' this with columns 3 to 8.
    ''' </summary>
    Public Sub Filtrera_etecken_poang_tal_grundram_b()
        Dim antal_etecken_sekevens_typF As Integer, raknarevarde As Single
        Dim slut_antal_grundram As Single

        ' The row count is captured before the loop because this shared count is overwritten at
        ' the end, and the percentages below divide by the value it had before filtering.
        slut_antal_grundram = antalet_kombinationer_grundram
        For X = 1 To slut_antal_grundram
            ' The score restarts at zero for every row.
            antal_etecken_sekevens_typF = 0
            'grundram
            For t = 1 To spelobjekt 'grundram
                ' Mid is 1-based, so t walks the row's characters from the first up to position
                ' spelobjekt. A position past the end of the string yields an empty string and
                ' adds nothing, and so does any character other than 1, 2 or 3. Example: row
                ' "132", where column 2 gives 4 points for position 1 outcome 1, 2 points for
                ' position 2 outcome 3 and 5 points for position 3 outcome 2, scores 4 + 2 + 5 =
                ' 11.
                If Mid(filtreradenkelrad(X), t, 1) = "1" Then
                    antal_etecken_sekevens_typF = antal_etecken_sekevens_typF + etabell_poang_aktivtabell(t, 1, 2)
                End If
                If Mid(filtreradenkelrad(X), t, 1) = "2" Then
                    antal_etecken_sekevens_typF = antal_etecken_sekevens_typF + etabell_poang_aktivtabell(t, 2, 2)
                End If
                If Mid(filtreradenkelrad(X), t, 1) = "3" Then
                    antal_etecken_sekevens_typF = antal_etecken_sekevens_typF + etabell_poang_aktivtabell(t, 3, 2)
                End If
            Next
            ' Both bounds are inclusive. With min 10 and max 12, a score of 11 is kept, while 9 or
            ' 13 is dropped.
            If etabell_min_sft_poang_grundrgam(2) <= antal_etecken_sekevens_typF And etabell_max_sft_poang_grundrgam(2) >= antal_etecken_sekevens_typF Then

                ' raknarevarde counts kept rows and also serves as the write index. It is never
                ' larger than X, so copying row X down to slot raknarevarde only overwrites slots
                ' already read, and survivors keep their order. Slots past the new count keep old
                ' rows but fall outside the count from now on.
                raknarevarde = raknarevarde + 1
                filtreradenkelrad(raknarevarde) = filtreradenkelrad(X)
            End If
        Next

        ' 1 = 1:a 2 = X 3 = 2
        'Skriver resultat till formulär 17 och formulär 89 o filtrerade kombinationer
        'Resultat formulär 17
        DataGridView1.Rows(83).Cells(1).Value = raknarevarde
        ' Percentages are truncated, not rounded, to two decimals: 333 kept of 1000 gives
        ' Int(10000 * 333 / 1000) / 100 = 3330 / 100 = 33.3.
        DataGridView1.Rows(83).Cells(2).Value = Int(10000 * raknarevarde / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(83).Cells(3).Value = antalet_kombinationer_grundram - raknarevarde
        ' The removed share uses the same truncation, so kept and removed percents can together
        ' fall a hundredth short of 100. For 1 kept of 3, column 2 shows 33.33 and this shows
        ' 66.66.
        DataGridView1.Rows(83).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - raknarevarde) / antalet_kombinationer_grundram) / 100
        ' Column 5 measures survivors against antalet_kombinationer_grundram_fast, which this
        ' method never changes, so unlike column 2 it does not shift as earlier filters shrink the
        ' set. With 333 kept and a fixed total of 3000 it shows 11.1.
        DataGridView1.Rows(83).Cells(5).Value = Int(10000 * (raknarevarde / antalet_kombinationer_grundram_fast)) / 100
        'Resultat formulär 89
        Form89.DataGridView1.Rows(83).Cells(1).Value = raknarevarde
        Form89.DataGridView1.Rows(83).Cells(2).Value = Int(10000 * raknarevarde / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(83).Cells(3).Value = antalet_kombinationer_grundram - raknarevarde
        Form89.DataGridView1.Rows(83).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - raknarevarde) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(83).Cells(5).Value = Int(10000 * (raknarevarde / antalet_kombinationer_grundram_fast)) / 100
        ' This must stay after both grids are written, because the percentages above divide by the
        ' pre-filter count. After this assignment every later filter loops only over the
        ' survivors.
        antalet_kombinationer_grundram = raknarevarde
        ' Lets the forms repaint the new grid values between filters that may run back to back;
        ' pending user input is also processed during this call.
        My.Application.DoEvents()

    End Sub
    ''' <summary>
    ''' Same as _b, but rows are scored with column 3 of etabell_poang_aktivtabell, checked against
    ''' the bounds at index 3 and reported in grid row 84.
    ''' </summary>
    Public Sub Filtrera_etecken_poang_tal_grundram_c()

        Dim antal_etecken_sekevens_typF As Integer, raknarevarde As Single
        Dim slut_antal_grundram As Single

        slut_antal_grundram = antalet_kombinationer_grundram
        For X = 1 To slut_antal_grundram
            antal_etecken_sekevens_typF = 0
            'grundram
            For t = 1 To spelobjekt 'grundram
                If Mid(filtreradenkelrad(X), t, 1) = "1" Then
                    ' Only this table index differs from the sibling filters; the three checks are
                    ' exclusive, so each position adds at most one value.
                    antal_etecken_sekevens_typF = antal_etecken_sekevens_typF + etabell_poang_aktivtabell(t, 1, 3)
                End If
                If Mid(filtreradenkelrad(X), t, 1) = "2" Then
                    antal_etecken_sekevens_typF = antal_etecken_sekevens_typF + etabell_poang_aktivtabell(t, 2, 3)
                End If
                If Mid(filtreradenkelrad(X), t, 1) = "3" Then
                    antal_etecken_sekevens_typF = antal_etecken_sekevens_typF + etabell_poang_aktivtabell(t, 3, 3)
                End If
            Next
            ' The inclusive range from index 3; a row whose score equals either bound survives.
            If etabell_min_sft_poang_grundrgam(3) <= antal_etecken_sekevens_typF And etabell_max_sft_poang_grundrgam(3) >= antal_etecken_sekevens_typF Then

                raknarevarde = raknarevarde + 1
                filtreradenkelrad(raknarevarde) = filtreradenkelrad(X)
            End If
        Next

        ' 1 = 1:a 2 = X 3 = 2
        'Skriver resultat till formulär 17 och formulär 89 o filtrerade kombinationer
        'Resultat formulär 17
        DataGridView1.Rows(84).Cells(1).Value = raknarevarde
        DataGridView1.Rows(84).Cells(2).Value = Int(10000 * raknarevarde / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(84).Cells(3).Value = antalet_kombinationer_grundram - raknarevarde
        DataGridView1.Rows(84).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - raknarevarde) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(84).Cells(5).Value = Int(10000 * (raknarevarde / antalet_kombinationer_grundram_fast)) / 100
        'Resultat formulär 89
        Form89.DataGridView1.Rows(84).Cells(1).Value = raknarevarde
        Form89.DataGridView1.Rows(84).Cells(2).Value = Int(10000 * raknarevarde / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(84).Cells(3).Value = antalet_kombinationer_grundram - raknarevarde
        Form89.DataGridView1.Rows(84).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - raknarevarde) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(84).Cells(5).Value = Int(10000 * (raknarevarde / antalet_kombinationer_grundram_fast)) / 100
        ' Calling _c after _b means it starts from _b's survivors, since both read and shrink the
        ' same count and array.
        antalet_kombinationer_grundram = raknarevarde
        My.Application.DoEvents()

    End Sub
    ''' <summary>
    ''' Same scoring and packing as _b, using column 4 of the point table and the range at index 4,
    ''' with results in grid row 85.
    ''' </summary>
    Public Sub Filtrera_etecken_poang_tal_grundram_d()
        Dim antal_etecken_sekevens_typF As Integer, raknarevarde As Single
        Dim slut_antal_grundram As Single

        slut_antal_grundram = antalet_kombinationer_grundram
        For X = 1 To slut_antal_grundram
            antal_etecken_sekevens_typF = 0
            'grundram
            For t = 1 To spelobjekt 'grundram
                If Mid(filtreradenkelrad(X), t, 1) = "1" Then
                    antal_etecken_sekevens_typF = antal_etecken_sekevens_typF + etabell_poang_aktivtabell(t, 1, 4)
                End If
                If Mid(filtreradenkelrad(X), t, 1) = "2" Then
                    antal_etecken_sekevens_typF = antal_etecken_sekevens_typF + etabell_poang_aktivtabell(t, 2, 4)
                End If
                If Mid(filtreradenkelrad(X), t, 1) = "3" Then
                    antal_etecken_sekevens_typF = antal_etecken_sekevens_typF + etabell_poang_aktivtabell(t, 3, 4)
                End If
            Next
            ' Inclusive range check against the bounds stored at index 4.
            If etabell_min_sft_poang_grundrgam(4) <= antal_etecken_sekevens_typF And etabell_max_sft_poang_grundrgam(4) >= antal_etecken_sekevens_typF Then

                raknarevarde = raknarevarde + 1
                filtreradenkelrad(raknarevarde) = filtreradenkelrad(X)
            End If
        Next

        ' 1 = 1:a 2 = X 3 = 2
        'Skriver resultat till formulär 17 och formulär 89 o filtrerade kombinationer
        'Resultat formulär 17
        DataGridView1.Rows(85).Cells(1).Value = raknarevarde
        DataGridView1.Rows(85).Cells(2).Value = Int(10000 * raknarevarde / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(85).Cells(3).Value = antalet_kombinationer_grundram - raknarevarde
        DataGridView1.Rows(85).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - raknarevarde) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(85).Cells(5).Value = Int(10000 * (raknarevarde / antalet_kombinationer_grundram_fast)) / 100
        'Resultat formulär 89
        Form89.DataGridView1.Rows(85).Cells(1).Value = raknarevarde
        Form89.DataGridView1.Rows(85).Cells(2).Value = Int(10000 * raknarevarde / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(85).Cells(3).Value = antalet_kombinationer_grundram - raknarevarde
        Form89.DataGridView1.Rows(85).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - raknarevarde) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(85).Cells(5).Value = Int(10000 * (raknarevarde / antalet_kombinationer_grundram_fast)) / 100
        ' The shrunken count becomes the input size for whichever filter runs next.
        antalet_kombinationer_grundram = raknarevarde
        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Same as _b with column 5 of the point table and the range at index 5, reporting in grid row
    ''' 86.
    ''' </summary>
    Public Sub Filtrera_etecken_poang_tal_grundram_e()
        Dim antal_etecken_sekevens_typF As Integer, raknarevarde As Single
        Dim slut_antal_grundram As Single

        slut_antal_grundram = antalet_kombinationer_grundram
        For X = 1 To slut_antal_grundram
            antal_etecken_sekevens_typF = 0
            'grundram
            For t = 1 To spelobjekt 'grundram
                If Mid(filtreradenkelrad(X), t, 1) = "1" Then
                    antal_etecken_sekevens_typF = antal_etecken_sekevens_typF + etabell_poang_aktivtabell(t, 1, 5)
                End If
                If Mid(filtreradenkelrad(X), t, 1) = "2" Then
                    antal_etecken_sekevens_typF = antal_etecken_sekevens_typF + etabell_poang_aktivtabell(t, 2, 5)
                End If
                If Mid(filtreradenkelrad(X), t, 1) = "3" Then
                    antal_etecken_sekevens_typF = antal_etecken_sekevens_typF + etabell_poang_aktivtabell(t, 3, 5)
                End If
            Next
            ' A row is dropped when its column-5 total is below the min or above the max at index
            ' 5.
            If etabell_min_sft_poang_grundrgam(5) <= antal_etecken_sekevens_typF And etabell_max_sft_poang_grundrgam(5) >= antal_etecken_sekevens_typF Then

                raknarevarde = raknarevarde + 1
                filtreradenkelrad(raknarevarde) = filtreradenkelrad(X)
            End If
        Next

        ' 1 = 1:a 2 = X 3 = 2
        'Skriver resultat till formulär 17 och formulär 89 o filtrerade kombinationer
        'Resultat formulär 17
        DataGridView1.Rows(86).Cells(1).Value = raknarevarde
        DataGridView1.Rows(86).Cells(2).Value = Int(10000 * raknarevarde / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(86).Cells(3).Value = antalet_kombinationer_grundram - raknarevarde
        DataGridView1.Rows(86).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - raknarevarde) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(86).Cells(5).Value = Int(10000 * (raknarevarde / antalet_kombinationer_grundram_fast)) / 100
        'Resultat formulär 89
        Form89.DataGridView1.Rows(86).Cells(1).Value = raknarevarde
        Form89.DataGridView1.Rows(86).Cells(2).Value = Int(10000 * raknarevarde / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(86).Cells(3).Value = antalet_kombinationer_grundram - raknarevarde
        Form89.DataGridView1.Rows(86).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - raknarevarde) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(86).Cells(5).Value = Int(10000 * (raknarevarde / antalet_kombinationer_grundram_fast)) / 100
        ' The percentages above use the count from before this pass; this line must stay after
        ' them.
        antalet_kombinationer_grundram = raknarevarde
        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Same as _b with column 6 of the point table and the range at index 6, reporting in grid row
    ''' 87.
    ''' </summary>
    Public Sub Filtrera_etecken_poang_tal_grundram_f()
        Dim antal_etecken_sekevens_typF As Integer, raknarevarde As Single
        Dim slut_antal_grundram As Single

        slut_antal_grundram = antalet_kombinationer_grundram
        For X = 1 To slut_antal_grundram
            antal_etecken_sekevens_typF = 0
            'grundram
            For t = 1 To spelobjekt 'grundram
                If Mid(filtreradenkelrad(X), t, 1) = "1" Then
                    antal_etecken_sekevens_typF = antal_etecken_sekevens_typF + etabell_poang_aktivtabell(t, 1, 6)
                End If
                If Mid(filtreradenkelrad(X), t, 1) = "2" Then
                    antal_etecken_sekevens_typF = antal_etecken_sekevens_typF + etabell_poang_aktivtabell(t, 2, 6)
                End If
                If Mid(filtreradenkelrad(X), t, 1) = "3" Then
                    antal_etecken_sekevens_typF = antal_etecken_sekevens_typF + etabell_poang_aktivtabell(t, 3, 6)
                End If
            Next
            ' Inclusive bounds at index 6 decide survival.
            If etabell_min_sft_poang_grundrgam(6) <= antal_etecken_sekevens_typF And etabell_max_sft_poang_grundrgam(6) >= antal_etecken_sekevens_typF Then

                raknarevarde = raknarevarde + 1
                filtreradenkelrad(raknarevarde) = filtreradenkelrad(X)
            End If
        Next

        ' 1 = 1:a 2 = X 3 = 2
        'Skriver resultat till formulär 17 och formulär 89 o filtrerade kombinationer
        'Resultat formulär 17
        DataGridView1.Rows(87).Cells(1).Value = raknarevarde
        DataGridView1.Rows(87).Cells(2).Value = Int(10000 * raknarevarde / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(87).Cells(3).Value = antalet_kombinationer_grundram - raknarevarde
        DataGridView1.Rows(87).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - raknarevarde) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(87).Cells(5).Value = Int(10000 * (raknarevarde / antalet_kombinationer_grundram_fast)) / 100
        'Resultat formulär 89
        Form89.DataGridView1.Rows(87).Cells(1).Value = raknarevarde
        Form89.DataGridView1.Rows(87).Cells(2).Value = Int(10000 * raknarevarde / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(87).Cells(3).Value = antalet_kombinationer_grundram - raknarevarde
        Form89.DataGridView1.Rows(87).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - raknarevarde) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(87).Cells(5).Value = Int(10000 * (raknarevarde / antalet_kombinationer_grundram_fast)) / 100
        ' From here on only the kept rows count as the current set.
        antalet_kombinationer_grundram = raknarevarde
        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Same as _b with column 7 of the point table and the range at index 7, reporting in grid row
    ''' 88.
    ''' </summary>
    Public Sub Filtrera_etecken_poang_tal_grundram_g()
        Dim antal_etecken_sekevens_typF As Integer, raknarevarde As Single
        Dim slut_antal_grundram As Single

        slut_antal_grundram = antalet_kombinationer_grundram
        For X = 1 To slut_antal_grundram
            antal_etecken_sekevens_typF = 0
            'grundram
            For t = 1 To spelobjekt 'grundram
                If Mid(filtreradenkelrad(X), t, 1) = "1" Then
                    antal_etecken_sekevens_typF = antal_etecken_sekevens_typF + etabell_poang_aktivtabell(t, 1, 7)
                End If
                If Mid(filtreradenkelrad(X), t, 1) = "2" Then
                    antal_etecken_sekevens_typF = antal_etecken_sekevens_typF + etabell_poang_aktivtabell(t, 2, 7)
                End If
                If Mid(filtreradenkelrad(X), t, 1) = "3" Then
                    antal_etecken_sekevens_typF = antal_etecken_sekevens_typF + etabell_poang_aktivtabell(t, 3, 7)
                End If
            Next
            ' Inclusive bounds at index 7 decide survival.
            If etabell_min_sft_poang_grundrgam(7) <= antal_etecken_sekevens_typF And etabell_max_sft_poang_grundrgam(7) >= antal_etecken_sekevens_typF Then

                raknarevarde = raknarevarde + 1
                filtreradenkelrad(raknarevarde) = filtreradenkelrad(X)
            End If
        Next

        ' 1 = 1:a 2 = X 3 = 2
        'Skriver resultat till formulär 17 och formulär 89 o filtrerade kombinationer
        'Resultat formulär 17
        DataGridView1.Rows(88).Cells(1).Value = raknarevarde
        DataGridView1.Rows(88).Cells(2).Value = Int(10000 * raknarevarde / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(88).Cells(3).Value = antalet_kombinationer_grundram - raknarevarde
        DataGridView1.Rows(88).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - raknarevarde) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(88).Cells(5).Value = Int(10000 * (raknarevarde / antalet_kombinationer_grundram_fast)) / 100
        'Resultat formulär 89
        Form89.DataGridView1.Rows(88).Cells(1).Value = raknarevarde
        Form89.DataGridView1.Rows(88).Cells(2).Value = Int(10000 * raknarevarde / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(88).Cells(3).Value = antalet_kombinationer_grundram - raknarevarde
        Form89.DataGridView1.Rows(88).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - raknarevarde) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(88).Cells(5).Value = Int(10000 * (raknarevarde / antalet_kombinationer_grundram_fast)) / 100
        ' Later filters see only the survivors of this pass.
        antalet_kombinationer_grundram = raknarevarde
        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Same as _b with column 8 of the point table and the range at index 8, reporting in grid row
    ''' 89, the last of the point-total rows.
    ''' </summary>
    Public Sub Filtrera_etecken_poang_tal_grundram_h()
        Dim antal_etecken_sekevens_typF As Integer, raknarevarde As Single
        Dim slut_antal_grundram As Single

        slut_antal_grundram = antalet_kombinationer_grundram
        For X = 1 To slut_antal_grundram
            antal_etecken_sekevens_typF = 0
            'grundram
            For t = 1 To spelobjekt 'grundram
                If Mid(filtreradenkelrad(X), t, 1) = "1" Then
                    antal_etecken_sekevens_typF = antal_etecken_sekevens_typF + etabell_poang_aktivtabell(t, 1, 8)
                End If
                If Mid(filtreradenkelrad(X), t, 1) = "2" Then
                    antal_etecken_sekevens_typF = antal_etecken_sekevens_typF + etabell_poang_aktivtabell(t, 2, 8)
                End If
                If Mid(filtreradenkelrad(X), t, 1) = "3" Then
                    antal_etecken_sekevens_typF = antal_etecken_sekevens_typF + etabell_poang_aktivtabell(t, 3, 8)
                End If
            Next
            ' Inclusive bounds at index 8 decide survival.
            If etabell_min_sft_poang_grundrgam(8) <= antal_etecken_sekevens_typF And etabell_max_sft_poang_grundrgam(8) >= antal_etecken_sekevens_typF Then

                raknarevarde = raknarevarde + 1
                filtreradenkelrad(raknarevarde) = filtreradenkelrad(X)
            End If
        Next

        ' 1 = 1:a 2 = X 3 = 2
        'Skriver resultat till formulär 17 och formulär 89 o filtrerade kombinationer
        'Resultat formulär 17
        DataGridView1.Rows(89).Cells(1).Value = raknarevarde
        DataGridView1.Rows(89).Cells(2).Value = Int(10000 * raknarevarde / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(89).Cells(3).Value = antalet_kombinationer_grundram - raknarevarde
        DataGridView1.Rows(89).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - raknarevarde) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(89).Cells(5).Value = Int(10000 * (raknarevarde / antalet_kombinationer_grundram_fast)) / 100
        'Resultat formulär 89
        Form89.DataGridView1.Rows(89).Cells(1).Value = raknarevarde
        Form89.DataGridView1.Rows(89).Cells(2).Value = Int(10000 * raknarevarde / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(89).Cells(3).Value = antalet_kombinationer_grundram - raknarevarde
        Form89.DataGridView1.Rows(89).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - raknarevarde) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(89).Cells(5).Value = Int(10000 * (raknarevarde / antalet_kombinationer_grundram_fast)) / 100
        ' Later filters see only the survivors of this pass.
        antalet_kombinationer_grundram = raknarevarde
        My.Application.DoEvents()

    End Sub


    ''' <summary>
    ''' Sequence-type filter for table 1. Each row is turned into a dash-delimited string of
    ''' per-position codes, and the filter counts how many configured patterns that string contains.
    ''' The row is kept only if the boolean table antal_etabell_sekvenstyper_grundram allows that
    ''' count for table 1. Survivors are packed and the count shrunk exactly as in the point
    ''' filters, with results in grid row 66.
    ''' </summary>
    Public Sub Filtrera_etecken_sekvenstyp_tal_grundram_a()
        Dim X As Single
        Dim raknare, raknarevarde As Single
        Dim aktuell_sekevens As String
        Dim antal_etecken_sekevens_typ As Byte
        Dim etecken_sekevenstyp As String

        Dim slut_antal_grundram As Single

        raknare = 0
        slut_antal_grundram = antalet_kombinationer_grundram
        For X = 1 To slut_antal_grundram
            ' The code string is rebuilt from empty for every row.
            etecken_sekevenstyp = ""
            'grundram
            For t = 1 To spelobjekt 'grundram
                If Mid(filtreradenkelrad(X), t, 1) = "1" Then
                    ' Each position appends a dash and the code looked up in table 1 for that
                    ' position and outcome. Codes are joined as text, so a row giving codes 2, 0
                    ' and 1 becomes "-2-0-1", and then "-2-0-1-" once the closing dash below is
                    ' added.
                    etecken_sekevenstyp = etecken_sekevenstyp + "-" + CStr(antal_Etecken_sekvenstyp_tabell_grundram(t, 1, 1))
                End If
                If Mid(filtreradenkelrad(X), t, 1) = "2" Then
                    etecken_sekevenstyp = etecken_sekevenstyp + "-" + CStr(antal_Etecken_sekvenstyp_tabell_grundram(t, 2, 1))
                End If
                If Mid(filtreradenkelrad(X), t, 1) = "3" Then
                    etecken_sekevenstyp = etecken_sekevenstyp + "-" + CStr(antal_Etecken_sekvenstyp_tabell_grundram(t, 3, 1))
                End If
            Next
            ' The count is reset for each row. If table 1 has no patterns, the inner loop does not
            ' run, the count stays 0, and every row is kept or removed by the table's entry for
            ' zero.
            antal_etecken_sekevens_typ = 0
            ' The closing dash makes the string start and end with a delimiter, so a pattern
            ' written with dashes around its codes can also match the first and last code. With
            ' "-2-0-1-", a pattern "-1-" matches, but it would not match inside "-11-".
            etecken_sekevenstyp = etecken_sekevenstyp + "-"
            'Varje typ i kupong mot sekvens
            For raknare = 1 To antal_etabell_sekvenstyp_grundram(1)
                ' Wrapping the pattern in asterisks makes Like look for it anywhere in the string;
                ' Like also treats ?, # and brackets inside the stored pattern as wildcards. Each
                ' pattern adds at most one per row, however often it occurs.
                aktuell_sekevens = "*" + esekvensetyp_etabell_grundram(raknare, 1) + "*"
                ' Example: stored pattern "-0-1-" becomes "*-0-1-*", matches "-2-0-1-", and adds
                ' one to the count.
                If etecken_sekevenstyp Like aktuell_sekevens Then
                    antal_etecken_sekevens_typ = antal_etecken_sekevens_typ + 1
                End If
            Next
            ' The count of matched patterns indexes the allowed-count table directly. If only
            ' entries 1 and 2 are True, rows matching exactly one or two patterns survive, and
            ' rows matching none or three are removed.
            If antal_etabell_sekvenstyper_grundram(antal_etecken_sekevens_typ, 1) = True Then
                raknarevarde = raknarevarde + 1
                ' Same in-place packing as the point filters: the write index never passes X, so
                ' no unread row is overwritten.
                filtreradenkelrad(raknarevarde) = filtreradenkelrad(X)
            End If
        Next


        'Skriver resultat till formulär 17 och formulär 89 o filtrerade kombinationer
        'Resultat formulär 17
        DataGridView1.Rows(66).Cells(1).Value = raknarevarde
        ' Same truncated two-decimal percentage as the point filters, taken against the count from
        ' before this pass.
        DataGridView1.Rows(66).Cells(2).Value = Int(10000 * raknarevarde / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(66).Cells(3).Value = antalet_kombinationer_grundram - raknarevarde
        DataGridView1.Rows(66).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - raknarevarde) / antalet_kombinationer_grundram) / 100
        ' Share of the fixed total that survives, independent of how many rows this pass received.
        DataGridView1.Rows(66).Cells(5).Value = Int(10000 * (raknarevarde / antalet_kombinationer_grundram_fast)) / 100
        'Resultat formulär 89
        Form89.DataGridView1.Rows(66).Cells(1).Value = raknarevarde
        Form89.DataGridView1.Rows(66).Cells(2).Value = Int(10000 * raknarevarde / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(66).Cells(3).Value = antalet_kombinationer_grundram - raknarevarde
        Form89.DataGridView1.Rows(66).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - raknarevarde) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(66).Cells(5).Value = Int(10000 * (raknarevarde / antalet_kombinationer_grundram_fast)) / 100

        ' Shrinks the shared count only after both grids are filled, so later filters loop over
        ' the survivors alone.
        antalet_kombinationer_grundram = raknarevarde

        ' Lets both forms repaint row 66 before any following filter starts.
        My.Application.DoEvents()

    End Sub

End Class
