Partial Public Class Form17
    Inherits System.Windows.Forms.Form

#Region "Tvingade kod"
    ''' <summary>
    ''' Runs each forced sign-combination filter in turn over the current rows. For each row it
    ''' counts, per sign 1, 2 and 3, the positions where the row has that sign, the chosen system
    ''' allows it there and grundram allows it too. The row stays only when
    ''' sorterade_kombinationer_utgangssystem is true for that triple of counts. Each pass works on
    ''' the survivors of the one before, and each test looks at one row alone, so the order of
    ''' passes changes the per-pass figures but not the final set.
    ''' </summary>
    Sub Kontrollera_antal_kombinationer()
        Dim spel1, spel2, spel3, spel4, matchantal, antal As Byte
        Dim utrad, antal_kombinationer_utgangsram_forrad As Single
        Dim korrekt As Byte

        ' aktivt_tvingatfilter(11, geno) gives the system used by pass geno. When
        ' antal_tvingat(11) is 0 the body never runs and the rows and counts stay unchanged.
        For geno = 1 To antal_tvingat(11)

            ' Holds both the number of rows kept so far in this pass and the slot where the next
            ' kept row is written.
            antal_kombinationer_utgangsram_forrad = 0

            For Utgangsrad_plats_tvingat = 1 To antalet_kombinationer_utgangsram

                ' The counters restart for every row. For example, with every sign allowed at
                ' every position, the row "1321" gives spel1 = 2, spel2 = 1 and spel3 = 1.
                spel1 = 0 : spel2 = 0 : spel3 = 0
                For spel = 1 To spelobjekt

                    ' Mid reads the 1-based sign at position spel. A sign is counted only when all
                    ' three tests pass, so a position that grundram closes for that sign adds
                    ' nothing even when the row and the system agree.
                    If utgangssystem(aktivt_tvingatfilter(11, geno), spel, 1) And Mid(filtreradenkelrad_usystem(Utgangsrad_plats_tvingat), spel, 1) = "1" And grundram(spel, 1) Then spel1 += 1
                    If utgangssystem(aktivt_tvingatfilter(11, geno), spel, 2) And Mid(filtreradenkelrad_usystem(Utgangsrad_plats_tvingat), spel, 1) = "2" And grundram(spel, 2) Then spel2 += 1
                    If utgangssystem(aktivt_tvingatfilter(11, geno), spel, 3) And Mid(filtreradenkelrad_usystem(Utgangsrad_plats_tvingat), spel, 1) = "3" And grundram(spel, 3) Then spel3 += 1
                Next

                korrekt = 1
                ' A row whose count triple is not marked true for this system is dropped from the
                ' rows passed on.
                If Not sorterade_kombinationer_utgangssystem(aktivt_tvingatfilter(11, geno), spel1, spel2, spel3) Then korrekt = 0
                If korrekt = 1 Then
                    antal_kombinationer_utgangsram_forrad += 1
                    ' Kept rows are packed toward the front of filtreradenkelrad_usystem. The
                    ' write index never passes the read index, so no unread row is overwritten.
                    ' Entries past the new count keep their old text but are not read again by
                    ' these loops.
                    filtreradenkelrad_usystem(antal_kombinationer_utgangsram_forrad) = filtreradenkelrad_usystem(Utgangsrad_plats_tvingat)
                End If
            Next
            ' Int(10000 * x) / 100 cuts the value to two decimals. With 3 passes done of 7, 10000
            ' * 3 / 7 is 4285.71, cut to 4285 and shown as 42.85 %.
            testade_utgangsrader += 1 : Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            ' antalfilter is the new grid row's index plus one, so it has to rise together with
            ' Rows.Add for the cell writes to land on that row.
            DataGridView2.Rows.Add() : antalfilter += 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Kombinationer"
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(11, geno)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antal_kombinationer_utgangsram_forrad
            ' These percentages use the count that entered this pass. With 1000 rows in and 250
            ' kept, cells 3 and 5 show 25 and 75. If antalet_kombinationer_grundram_fast is 4000,
            ' cell 6 shows 6.25.
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antal_kombinationer_utgangsram_forrad / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antal_kombinationer_utgangsram_forrad
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antal_kombinationer_utgangsram_forrad) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antal_kombinationer_utgangsram_forrad / antalet_kombinationer_grundram_fast)) / 100

            ' Comes after the grid writes because cells 3 to 5 need the count from before the
            ' pass. From here on, later passes and the other methods see only the survivors.
            antalet_kombinationer_utgangsram = antal_kombinationer_utgangsram_forrad
            ' Lets the form repaint the new label text and grid row between passes.
            My.Application.DoEvents()
        Next geno
    End Sub

    ''' <summary>
    ''' Runs the occurrence filters one system at a time. Each position of a row is marked X when
    ''' the system allows the sign the row has there, and - otherwise. The row stays when
    ''' antaluppkomster_utgangssystem is true for the count that StrCount returns on that mark
    ''' string.
    ''' </summary>
    Sub Kontrollera_antal_uppkomster()
        Dim uppkomster, antal_kombinationer_utgangsram_forrad As Single
        Dim ar_001 As String
        Dim matchantal As Byte

        ' antal_tvingat(10) gives how many occurrence passes run. When it is 0, nothing changes.
        For geno = 1 To antal_tvingat(10)

            antal_kombinationer_utgangsram_forrad = 0

            For Utgangsrad_plats_tvingat = 1 To antalet_kombinationer_utgangsram

                matchantal = 0
                ' The leading "-" shifts position i to character i + 1. It also puts a "-" before
                ' a hit at the first position, so a run of hits starting there forms a "-X" pair
                ' like any other run.
                ar_001 = "-" & filtreradenkelrad_usystem(Utgangsrad_plats_tvingat)

                For i = 1 To spelobjekt

                    ' A position where the system allows no sign at all is cleared first, so the
                    ' sign tests below never match there.
                    If Not utgangssystem(aktivt_tvingatfilter(10, geno), i, 1) And Not utgangssystem(aktivt_tvingatfilter(10, geno), i, 2) And Not utgangssystem(aktivt_tvingatfilter(10, geno), i, 3) Then Mid(ar_001, i + 1, 1) = "-"
                    ' These tests turn the row's sign into X or -. Each test reads the character
                    ' the previous one may have written, and once a position holds X or -, none of
                    ' the later tests match it.
                    If Mid(ar_001, i + 1, 1) = "1" Then
                        If utgangssystem(aktivt_tvingatfilter(10, geno), i, 1) Then Mid(ar_001, i + 1, 1) = "X" Else Mid(ar_001, i + 1, 1) = "-"
                    End If

                    If Mid(ar_001, i + 1, 1) = "2" Then
                        If utgangssystem(aktivt_tvingatfilter(10, geno), i, 2) Then Mid(ar_001, i + 1, 1) = "X" Else Mid(ar_001, i + 1, 1) = "-"
                    End If

                    If Mid(ar_001, i + 1, 1) = "3" Then
                        If utgangssystem(aktivt_tvingatfilter(10, geno), i, 3) Then Mid(ar_001, i + 1, 1) = "X" Else Mid(ar_001, i + 1, 1) = "-"
                    End If

                Next
                ' On cancel the method returns at once. This pass gets no grid row, and
                ' antalet_kombinationer_utgangsram keeps the value it had before the pass.
                If avbryt Then Exit Sub
                ' Example: marks reading "-X-XX" hold two "-X" pairs, one at the start of each run
                ' of consecutive X.
                matchantal = XAPI2000.StrCount(ar_001, "-X")
                If antaluppkomster_utgangssystem(aktivt_tvingatfilter(10, geno), matchantal) Then
                    antal_kombinationer_utgangsram_forrad += 1
                    filtreradenkelrad_usystem(antal_kombinationer_utgangsram_forrad) = filtreradenkelrad_usystem(Utgangsrad_plats_tvingat)
                End If
                ' Called once per row here, unlike the other methods, so window messages are also
                ' handled during a pass and not only between passes.
                My.Application.DoEvents()
            Next
            testade_utgangsrader += 1 : Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add() : antalfilter += 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Uppkomster"
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(10, geno)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antal_kombinationer_utgangsram_forrad
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antal_kombinationer_utgangsram_forrad / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antal_kombinationer_utgangsram_forrad
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antal_kombinationer_utgangsram_forrad) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antal_kombinationer_utgangsram_forrad / antalet_kombinationer_grundram_fast)) / 100
            ' As in the combination filter, this update follows the grid writes so that the
            ' percentages use the pre-pass count.
            antalet_kombinationer_utgangsram = antal_kombinationer_utgangsram_forrad
            My.Application.DoEvents()
        Next
    End Sub

    ''' <summary>
    ''' Slides a window of four consecutive positions over each row, with start points 1 to
    ''' spelobjekt - 3. It counts how many distinct four-sign patterns fall wholly on signs the
    ''' system allows, and keeps the row when antal4tkn_utgangssystem is true for that count.
    ''' </summary>
    Sub Kontrollera_antal_4tkn()
        Dim spel1, spel2, spel3, spel4, matchantal As Byte
        Dim antal_4tecken_utgangsram_forrad As Single
        Dim geno As Single
        Dim tknplats As Byte

        Dim tkn1_en, tkn1_x, tkn1_2, tkn2_en, tkn2_x, tkn2_2 As Byte
        Dim tkn3_en, tkn3_x, tkn3_2, tkn4_en, tkn4_x, tkn4_2 As Byte
        Dim matchantal_en, matchantal_x, matchantal_2 As Byte
        Dim e1, e2, e3, e4 As Byte
        Dim useq(3, 3, 3, 3) As Boolean

        ' One pass per system listed under index 9 of aktivt_tvingatfilter. A zero count leaves
        ' everything unchanged.
        For geno = 1 To antal_tvingat(9)

            antal_4tecken_utgangsram_forrad = 0

            For Utgangsrad_plats_tvingat = 1 To antalet_kombinationer_utgangsram

                matchantal = 0
                ' ReDim without Preserve resets useq to all False, so the set of seen patterns
                ' starts empty for every row.
                ReDim useq(3, 3, 3, 3)
                For tknplats = 1 To spelobjekt - 3

                    ' Val turns each sign character into the digit 1, 2 or 3 that indexes useq.
                    ' The bounds of 0 to 3 leave room for those digits.
                    e1 = Val(Mid(filtreradenkelrad_usystem(Utgangsrad_plats_tvingat), tknplats, 1))
                    e2 = Val(Mid(filtreradenkelrad_usystem(Utgangsrad_plats_tvingat), tknplats + 1, 1))
                    e3 = Val(Mid(filtreradenkelrad_usystem(Utgangsrad_plats_tvingat), tknplats + 2, 1))
                    e4 = Val(Mid(filtreradenkelrad_usystem(Utgangsrad_plats_tvingat), tknplats + 3, 1))

                    tkn1_en = 0 : tkn1_x = 0 : tkn1_2 = 0
                    tkn2_en = 0 : tkn2_x = 0 : tkn2_2 = 0
                    tkn3_en = 0 : tkn3_x = 0 : tkn3_2 = 0
                    tkn4_en = 0 : tkn4_x = 0 : tkn4_2 = 0

                    ' tkn1_en becomes 1 when the system allows the row's sign at the window's
                    ' first position. The next three groups do the same for the window's other
                    ' positions.
                    If utgangssystem(aktivt_tvingatfilter(9, geno), tknplats, 1) And Mid(filtreradenkelrad_usystem(Utgangsrad_plats_tvingat), tknplats, 1) = "1" Then tkn1_en = 1
                    If utgangssystem(aktivt_tvingatfilter(9, geno), tknplats, 2) And Mid(filtreradenkelrad_usystem(Utgangsrad_plats_tvingat), tknplats, 1) = "2" Then tkn1_en = 1
                    If utgangssystem(aktivt_tvingatfilter(9, geno), tknplats, 3) And Mid(filtreradenkelrad_usystem(Utgangsrad_plats_tvingat), tknplats, 1) = "3" Then tkn1_en = 1

                    If utgangssystem(aktivt_tvingatfilter(9, geno), tknplats + 1, 1) And Mid(filtreradenkelrad_usystem(Utgangsrad_plats_tvingat), tknplats + 1, 1) = "1" Then tkn2_en = 1
                    If utgangssystem(aktivt_tvingatfilter(9, geno), tknplats + 1, 2) And Mid(filtreradenkelrad_usystem(Utgangsrad_plats_tvingat), tknplats + 1, 1) = "2" Then tkn2_en = 1
                    If utgangssystem(aktivt_tvingatfilter(9, geno), tknplats + 1, 3) And Mid(filtreradenkelrad_usystem(Utgangsrad_plats_tvingat), tknplats + 1, 1) = "3" Then tkn2_en = 1

                    If utgangssystem(aktivt_tvingatfilter(9, geno), tknplats + 2, 1) And Mid(filtreradenkelrad_usystem(Utgangsrad_plats_tvingat), tknplats + 2, 1) = "1" Then tkn3_en = 1
                    If utgangssystem(aktivt_tvingatfilter(9, geno), tknplats + 2, 2) And Mid(filtreradenkelrad_usystem(Utgangsrad_plats_tvingat), tknplats + 2, 1) = "2" Then tkn3_en = 1
                    If utgangssystem(aktivt_tvingatfilter(9, geno), tknplats + 2, 3) And Mid(filtreradenkelrad_usystem(Utgangsrad_plats_tvingat), tknplats + 2, 1) = "3" Then tkn3_en = 1

                    If utgangssystem(aktivt_tvingatfilter(9, geno), tknplats + 3, 1) And Mid(filtreradenkelrad_usystem(Utgangsrad_plats_tvingat), tknplats + 3, 1) = "1" Then tkn4_en = 1
                    If utgangssystem(aktivt_tvingatfilter(9, geno), tknplats + 3, 2) And Mid(filtreradenkelrad_usystem(Utgangsrad_plats_tvingat), tknplats + 3, 1) = "2" Then tkn4_en = 1
                    If utgangssystem(aktivt_tvingatfilter(9, geno), tknplats + 3, 3) And Mid(filtreradenkelrad_usystem(Utgangsrad_plats_tvingat), tknplats + 3, 1) = "3" Then tkn4_en = 1

                    matchantal_en = 0 : matchantal_x = 0 : matchantal_2 = 0

                    ' A pattern already seen earlier in the same row is not counted again. In the
                    ' row "11111" with 1 allowed everywhere, the windows starting at 1 and 2 both
                    ' read 1111, so matchantal ends at 1, not 2.
                    If tkn1_en = 1 And tkn2_en = 1 And tkn3_en = 1 And tkn4_en = 1 And Not useq(e1, e2, e3, e4) Then
                        useq(e1, e2, e3, e4) = True
                        matchantal += 1
                    End If

                Next tknplats

                ' Survivors are packed toward the front of the row array, in the same way as in
                ' the combination filter.
                If antal4tkn_utgangssystem(aktivt_tvingatfilter(9, geno), matchantal) Then
                    antal_4tecken_utgangsram_forrad += 1
                    filtreradenkelrad_usystem(antal_4tecken_utgangsram_forrad) = filtreradenkelrad_usystem(Utgangsrad_plats_tvingat)
                End If
            Next
            testade_utgangsrader += 1 : Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add() : antalfilter += 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-4-tkn"
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(9, geno)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antal_4tecken_utgangsram_forrad
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antal_4tecken_utgangsram_forrad / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antal_4tecken_utgangsram_forrad
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antal_4tecken_utgangsram_forrad) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antal_4tecken_utgangsram_forrad / antalet_kombinationer_grundram_fast)) / 100
            ' Comes after the grid writes so that cells 3 to 5 use the count that entered this
            ' pass.
            antalet_kombinationer_utgangsram = antal_4tecken_utgangsram_forrad
            My.Application.DoEvents()
        Next
    End Sub

    ''' <summary>
    ''' Works like the four-sign filter but with windows of three consecutive positions, starting at
    ''' 1 to spelobjekt - 2. It counts distinct three-sign patterns that lie wholly on allowed signs
    ''' and keeps the row when antal3tkn_utgangssystem is true for that count.
    ''' </summary>
    Sub Kontrollera_antal_3tkn()
        Dim spel1, spel2, spel3, spel4, matchantal As Byte
        Dim antal_3tecken_utgangsram_forrad As Single
        Dim geno As Single
        Dim tknplats As Byte

        Dim tkn1_en, tkn1_x, tkn1_2, tkn2_en, tkn2_x, tkn2_2 As Byte
        Dim tkn3_en, tkn3_x, tkn3_2, tkn4_en, tkn4_x, tkn4_2 As Byte
        Dim matchantal_en, matchantal_x, matchantal_2 As Byte
        Dim e1, e2, e3, e4 As Byte
        Dim useq(3, 3, 3) As Boolean

        ' Passes are driven by index 8 of antal_tvingat and aktivt_tvingatfilter. A zero count
        ' leaves the rows as they are.
        For geno = 1 To antal_tvingat(8)

            antal_3tecken_utgangsram_forrad = 0

            For Utgangsrad_plats_tvingat = 1 To antalet_kombinationer_utgangsram

                matchantal = 0
                ' Resets the seen-pattern set for each row, so repeats are only detected within
                ' one row.
                ReDim useq(3, 3, 3)
                For tknplats = 1 To spelobjekt - 2

                    e1 = Val(Mid(filtreradenkelrad_usystem(Utgangsrad_plats_tvingat), tknplats, 1))
                    e2 = Val(Mid(filtreradenkelrad_usystem(Utgangsrad_plats_tvingat), tknplats + 1, 1))
                    e3 = Val(Mid(filtreradenkelrad_usystem(Utgangsrad_plats_tvingat), tknplats + 2, 1))

                    tkn1_en = 0 : tkn1_x = 0 : tkn1_2 = 0
                    tkn2_en = 0 : tkn2_x = 0 : tkn2_2 = 0
                    tkn3_en = 0 : tkn3_x = 0 : tkn3_2 = 0

                    If utgangssystem(aktivt_tvingatfilter(8, geno), tknplats, 1) And Mid(filtreradenkelrad_usystem(Utgangsrad_plats_tvingat), tknplats, 1) = "1" Then tkn1_en = 1
                    If utgangssystem(aktivt_tvingatfilter(8, geno), tknplats, 2) And Mid(filtreradenkelrad_usystem(Utgangsrad_plats_tvingat), tknplats, 1) = "2" Then tkn1_en = 1
                    If utgangssystem(aktivt_tvingatfilter(8, geno), tknplats, 3) And Mid(filtreradenkelrad_usystem(Utgangsrad_plats_tvingat), tknplats, 1) = "3" Then tkn1_en = 1

                    If utgangssystem(aktivt_tvingatfilter(8, geno), tknplats + 1, 1) And Mid(filtreradenkelrad_usystem(Utgangsrad_plats_tvingat), tknplats + 1, 1) = "1" Then tkn2_en = 1
                    If utgangssystem(aktivt_tvingatfilter(8, geno), tknplats + 1, 2) And Mid(filtreradenkelrad_usystem(Utgangsrad_plats_tvingat), tknplats + 1, 1) = "2" Then tkn2_en = 1
                    If utgangssystem(aktivt_tvingatfilter(8, geno), tknplats + 1, 3) And Mid(filtreradenkelrad_usystem(Utgangsrad_plats_tvingat), tknplats + 1, 1) = "3" Then tkn2_en = 1

                    If utgangssystem(aktivt_tvingatfilter(8, geno), tknplats + 2, 1) And Mid(filtreradenkelrad_usystem(Utgangsrad_plats_tvingat), tknplats + 2, 1) = "1" Then tkn3_en = 1
                    If utgangssystem(aktivt_tvingatfilter(8, geno), tknplats + 2, 2) And Mid(filtreradenkelrad_usystem(Utgangsrad_plats_tvingat), tknplats + 2, 1) = "2" Then tkn3_en = 1
                    If utgangssystem(aktivt_tvingatfilter(8, geno), tknplats + 2, 3) And Mid(filtreradenkelrad_usystem(Utgangsrad_plats_tvingat), tknplats + 2, 1) = "3" Then tkn3_en = 1

                    matchantal_en = 0 : matchantal_x = 0 : matchantal_2 = 0

                    ' Example: "12121" with all signs allowed gives the windows 121, 212 and 121.
                    ' The second 121 is skipped, so matchantal is 2.
                    If tkn1_en = 1 And tkn2_en = 1 And tkn3_en = 1 And Not useq(e1, e2, e3) Then
                        useq(e1, e2, e3) = True
                        matchantal += 1
                    End If

                Next tknplats

                ' Kept rows are packed toward the front of the array, and the write index never
                ' passes the read index.
                If antal3tkn_utgangssystem(aktivt_tvingatfilter(8, geno), matchantal) Then
                    antal_3tecken_utgangsram_forrad += 1
                    filtreradenkelrad_usystem(antal_3tecken_utgangsram_forrad) = filtreradenkelrad_usystem(Utgangsrad_plats_tvingat)
                End If
            Next
            testade_utgangsrader += 1 : Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add() : antalfilter += 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-3-tkn"
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(8, geno)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antal_3tecken_utgangsram_forrad
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antal_3tecken_utgangsram_forrad / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antal_3tecken_utgangsram_forrad
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antal_3tecken_utgangsram_forrad) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antal_3tecken_utgangsram_forrad / antalet_kombinationer_grundram_fast)) / 100
            ' Follows the grid writes so that the percentages use the pre-pass count. Any later
            ' filter then sees only these survivors.
            antalet_kombinationer_utgangsram = antal_3tecken_utgangsram_forrad
            My.Application.DoEvents()
        Next
    End Sub
#End Region
End Class
