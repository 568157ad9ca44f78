Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies each active nine-run series-table filter in turn. For each row it builds a mark
    ''' string and counts runs of exactly nine marks. It then asks the filter whether that count is
    ''' allowed and moves survivors to the front of filtreradenkelrad_usystem. Because the shared
    ''' row count is shrunk after each filter, every filter sees only the rows the previous one
    ''' kept, whether that filter ran in this method or in one called earlier.
    ''' </summary>
    Public Sub Kontrollera_niolingar_serie_tabell()


        ' Kept-row count for the current filter. It is also the write index when survivors are
        ' moved to the front of the shared row array.
        Dim Antalet_rader_lokalt As Single = 0
        ' Mark string for one row. It is framed by a dash at each end, and each counted column
        ' adds either "1" (series ticked) or "-" (not ticked).
        Dim Lng_teckenrad As String
        ' Number of nine-mark runs found in the current row. It is reset per row, so after the +=
        ' it simply equals the count returned for that row.
        Dim Sng_Antal_lika_rader As Byte

        ' Slot 131 of both Antal_tvingat and aktivt_tvingatfilter belongs to this method. When its
        ' count is 0 the loop body never runs, so neither the grid, the progress counter nor the
        ' row set changes.
        For Sng_forbi_utgangsfilter = 1 To Antal_tvingat(131)

            ' Reset per filter so each filter's kept count, and its compaction, start from the
            ' front of the array.
            Antalet_rader_lokalt = 0
            ' VB evaluates a For bound once when the loop starts. Shrinking
            ' Antalet_kombinationer_utgangsram at the end of this filter therefore only narrows
            ' the next filter's scan.
            For Sng_Rad = 1 To Antalet_kombinationer_utgangsram

                ' The leading dash bounds a run that starts at column 1, so it can match the
                ' pattern's opening "-".
                Lng_teckenrad = "-"
                Sng_Antal_lika_rader = 0

                ' One step per game column. Mid is 1-based, so column n reads the nth character of
                ' the row string.
                For Sng_Kol = 1 To spelobjekt

                    ' A column adds a character only when the row's sign there is one that the
                    ' filter's system marks as used at that column. If none of the three tests
                    ' holds, nothing is appended, and the characters on either side become
                    ' neighbours in the mark string.
                    If Mid(filtreradenkelrad_usystem(Sng_Rad), Sng_Kol, 1) = "1" And utgangssystem(aktivt_tvingatfilter(131, Sng_forbi_utgangsfilter), Sng_Kol, 1) = True Then
                        ' Looks up which series the filter assigns to sign 1 at this column, then
                        ' checks whether the filter's series table has that series ticked. The
                        ' result is "1" when ticked and "-" otherwise.
                        If e_serie_tabell_val(aktivt_tvingatfilter(131, Sng_forbi_utgangsfilter), e_tecken_utgangsram_serie(aktivt_tvingatfilter(131, Sng_forbi_utgangsfilter), 1, Sng_Kol)) = True Then Lng_teckenrad = Lng_teckenrad & "1" Else Lng_teckenrad = Lng_teckenrad & "-"
                    End If
                    ' Same test for sign 2, using the series the filter assigns to sign 2 at this
                    ' column.
                    If Mid(filtreradenkelrad_usystem(Sng_Rad), Sng_Kol, 1) = "2" And utgangssystem(aktivt_tvingatfilter(131, Sng_forbi_utgangsfilter), Sng_Kol, 2) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(131, Sng_forbi_utgangsfilter), e_tecken_utgangsram_serie(aktivt_tvingatfilter(131, Sng_forbi_utgangsfilter), 2, Sng_Kol)) = True Then Lng_teckenrad = Lng_teckenrad & "1" Else Lng_teckenrad = Lng_teckenrad & "-"
                    End If
                    ' Same test for sign 3. A row character other than "1", "2" or "3" matches
                    ' none of the three tests and adds nothing.
                    If Mid(filtreradenkelrad_usystem(Sng_Rad), Sng_Kol, 1) = "3" And utgangssystem(aktivt_tvingatfilter(131, Sng_forbi_utgangsfilter), Sng_Kol, 3) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(131, Sng_forbi_utgangsfilter), e_tecken_utgangsram_serie(aktivt_tvingatfilter(131, Sng_forbi_utgangsfilter), 3, Sng_Kol)) = True Then Lng_teckenrad = Lng_teckenrad & "1" Else Lng_teckenrad = Lng_teckenrad & "-"
                    End If
                Next Sng_Kol

                ' The trailing dash closes a run that reaches the last column. For example, marks
                ' "-111111111" become "-111111111-", which gives one match.
                Lng_teckenrad = Lng_teckenrad & "-"

                ' The pattern needs a dash on both sides, so only runs of exactly nine count. In
                ' "-1111111111-" a tenth "1" stands where the closing dash would be, so the result
                ' is 0.
                Sng_Antal_lika_rader += XAPI2000.StrCount(Lng_teckenrad, "-111111111-")

                ' The filter decides from its own settings whether this run count is acceptable.
                ' The method supplies only the filter id and the count.
                If e_tecken_ratt_utgangsram_serie_niolingar(aktivt_tvingatfilter(131, Sng_forbi_utgangsfilter), Sng_Antal_lika_rader) = True Then
                    Antalet_rader_lokalt += 1
                    ' The write index never exceeds Sng_Rad, so the in-place move only overwrites
                    ' slots that have already been read. Entries past the new count keep their old
                    ' text but fall outside the next scan.
                    filtreradenkelrad_usystem(Antalet_rader_lokalt) = filtreradenkelrad_usystem(Sng_Rad)
                End If
            Next Sng_Rad

            ' Counter shared by all filter kinds and never reset here. It only grows while filters
            ' are applied.
            testade_utgangsrader += 1

            ' Percentage truncated to two decimals via Int(x*10000/total)/100. For example, 3 of 8
            ' filters gives Int(3750)/100 = 37.5.
            Label6.Text = "Testade  " & Int(testade_utgangsrader * 10000 / totalt_antal_utgangsfilter) / 100 & " %"

            DataGridView2.Rows.Add()
            ' The grid row is addressed as antalfilter - 1, so antalfilter must equal the grid's
            ' row count before Rows.Add. The other filter kinds share this counter.
            antalfilter += 1

            ' Cell 0 holds the filter kind label and cell 1 the filter's id from its slot.
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie niolingar tabell "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(131, Sng_forbi_utgangsfilter)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = Antalet_rader_lokalt
            ' Cells 3 to 5 divide by the row count before this filter, because that count is only
            ' replaced further down. For example, 200 rows with 150 kept gives 75, then 50
            ' removed, then 25.
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(Antalet_rader_lokalt * 10000 / Antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = Antalet_kombinationer_utgangsram - Antalet_rader_lokalt
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int((Antalet_kombinationer_utgangsram - Antalet_rader_lokalt) * 10000 / Antalet_kombinationer_utgangsram) / 100
            ' Cell 6 measures survivors against the fixed base count rather than the previous
            ' filter's count. For example, 150 of 1000 gives 15.
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (Antalet_rader_lokalt / Antalet_kombinationer_grundram_fast)) / 100

            ' Survivors become the row set for the next filter. Each row passes or fails on its
            ' own, so filter order changes the per-filter removed counts shown in the grid but not
            ' the final set.
            Antalet_kombinationer_utgangsram = Antalet_rader_lokalt

            ' Lets the label and grid repaint between filters. Other UI events can also run here
            ' while the shared row array is between filters.
            My.Application.DoEvents()

        Next Sng_forbi_utgangsfilter

    End Sub


    ''' <summary>
    ''' Eight-run version of the same pass. It uses slot 130 and counts runs of exactly eight marks,
    ''' compacting and reporting exactly as the nine-run method does.
    ''' </summary>
    Public Sub Kontrollera_attlingar_serie_tabell()

        Dim Antalet_rader_lokalt As Single = 0
        Dim Lng_teckenrad As String
        Dim Sng_Antal_lika_rader As Byte

        ' Count and filter ids are read from slot 130. With zero active filters nothing is added
        ' to the grid.
        For Sng_forbi_utgangsfilter = 1 To Antal_tvingat(130)

            Antalet_rader_lokalt = 0
            For Sng_Rad = 1 To Antalet_kombinationer_utgangsram

                ' The opening dash lets a run starting at column 1 match the pattern's leading
                ' "-".
                Lng_teckenrad = "-"
                Sng_Antal_lika_rader = 0

                For Sng_Kol = 1 To spelobjekt

                    If Mid(filtreradenkelrad_usystem(Sng_Rad), Sng_Kol, 1) = "1" And utgangssystem(aktivt_tvingatfilter(130, Sng_forbi_utgangsfilter), Sng_Kol, 1) = True Then
                        ' "1" only when the series assigned to this column's sign 1 is ticked in
                        ' this filter's series table.
                        If e_serie_tabell_val(aktivt_tvingatfilter(130, Sng_forbi_utgangsfilter), e_tecken_utgangsram_serie(aktivt_tvingatfilter(130, Sng_forbi_utgangsfilter), 1, Sng_Kol)) = True Then Lng_teckenrad = Lng_teckenrad & "1" Else Lng_teckenrad = Lng_teckenrad & "-"
                    End If
                    If Mid(filtreradenkelrad_usystem(Sng_Rad), Sng_Kol, 1) = "2" And utgangssystem(aktivt_tvingatfilter(130, Sng_forbi_utgangsfilter), Sng_Kol, 2) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(130, Sng_forbi_utgangsfilter), e_tecken_utgangsram_serie(aktivt_tvingatfilter(130, Sng_forbi_utgangsfilter), 2, Sng_Kol)) = True Then Lng_teckenrad = Lng_teckenrad & "1" Else Lng_teckenrad = Lng_teckenrad & "-"
                    End If
                    If Mid(filtreradenkelrad_usystem(Sng_Rad), Sng_Kol, 1) = "3" And utgangssystem(aktivt_tvingatfilter(130, Sng_forbi_utgangsfilter), Sng_Kol, 3) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(130, Sng_forbi_utgangsfilter), e_tecken_utgangsram_serie(aktivt_tvingatfilter(130, Sng_forbi_utgangsfilter), 3, Sng_Kol)) = True Then Lng_teckenrad = Lng_teckenrad & "1" Else Lng_teckenrad = Lng_teckenrad & "-"
                    End If
                Next Sng_Kol

                ' The closing dash bounds a run ending at the last column.
                Lng_teckenrad = Lng_teckenrad & "-"

                ' Matches exactly eight marks. A nine-run "-111111111-" does not contain
                ' "-11111111-", because its ninth "1" sits where the closing dash is needed.
                Sng_Antal_lika_rader += XAPI2000.StrCount(Lng_teckenrad, "-11111111-")

                If e_tecken_ratt_utgangsram_serie_attlingar(aktivt_tvingatfilter(130, Sng_forbi_utgangsfilter), Sng_Antal_lika_rader) = True Then
                    Antalet_rader_lokalt += 1
                    ' Survivors move forward into slots already read, and the kept count doubles
                    ' as the write position.
                    filtreradenkelrad_usystem(Antalet_rader_lokalt) = filtreradenkelrad_usystem(Sng_Rad)
                End If
            Next Sng_Rad

            testade_utgangsrader += 1

            Label6.Text = "Testade  " & Int(testade_utgangsrader * 10000 / totalt_antal_utgangsfilter) / 100 & " %"

            DataGridView2.Rows.Add()
            antalfilter += 1

            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie åttlingar tabell "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(130, Sng_forbi_utgangsfilter)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = Antalet_rader_lokalt
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(Antalet_rader_lokalt * 10000 / Antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = Antalet_kombinationer_utgangsram - Antalet_rader_lokalt
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int((Antalet_kombinationer_utgangsram - Antalet_rader_lokalt) * 10000 / Antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (Antalet_rader_lokalt / Antalet_kombinationer_grundram_fast)) / 100

            ' The next filter, here or in a later method, scans only these survivors.
            Antalet_kombinationer_utgangsram = Antalet_rader_lokalt

            ' Repaints progress between filters, and any pending UI events run at this point too.
            My.Application.DoEvents()

        Next Sng_forbi_utgangsfilter

    End Sub


    ''' <summary>
    ''' Seven-run version of the pass, using slot 129 and runs of exactly seven marks.
    ''' </summary>
    Public Sub Kontrollera_sjulingar_serie_tabell()

        Dim Antalet_rader_lokalt As Single = 0
        Dim Lng_teckenrad As String
        Dim Sng_Antal_lika_rader As Byte

        ' Slot 129 supplies both the number of active filters and their ids.
        For Sng_forbi_utgangsfilter = 1 To Antal_tvingat(129)

            Antalet_rader_lokalt = 0
            For Sng_Rad = 1 To Antalet_kombinationer_utgangsram

                Lng_teckenrad = "-"
                Sng_Antal_lika_rader = 0

                For Sng_Kol = 1 To spelobjekt

                    If Mid(filtreradenkelrad_usystem(Sng_Rad), Sng_Kol, 1) = "1" And utgangssystem(aktivt_tvingatfilter(129, Sng_forbi_utgangsfilter), Sng_Kol, 1) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(129, Sng_forbi_utgangsfilter), e_tecken_utgangsram_serie(aktivt_tvingatfilter(129, Sng_forbi_utgangsfilter), 1, Sng_Kol)) = True Then Lng_teckenrad = Lng_teckenrad & "1" Else Lng_teckenrad = Lng_teckenrad & "-"
                    End If
                    If Mid(filtreradenkelrad_usystem(Sng_Rad), Sng_Kol, 1) = "2" And utgangssystem(aktivt_tvingatfilter(129, Sng_forbi_utgangsfilter), Sng_Kol, 2) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(129, Sng_forbi_utgangsfilter), e_tecken_utgangsram_serie(aktivt_tvingatfilter(129, Sng_forbi_utgangsfilter), 2, Sng_Kol)) = True Then Lng_teckenrad = Lng_teckenrad & "1" Else Lng_teckenrad = Lng_teckenrad & "-"
                    End If
                    If Mid(filtreradenkelrad_usystem(Sng_Rad), Sng_Kol, 1) = "3" And utgangssystem(aktivt_tvingatfilter(129, Sng_forbi_utgangsfilter), Sng_Kol, 3) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(129, Sng_forbi_utgangsfilter), e_tecken_utgangsram_serie(aktivt_tvingatfilter(129, Sng_forbi_utgangsfilter), 3, Sng_Kol)) = True Then Lng_teckenrad = Lng_teckenrad & "1" Else Lng_teckenrad = Lng_teckenrad & "-"
                    End If
                Next Sng_Kol

                Lng_teckenrad = Lng_teckenrad & "-"

                ' Only runs of exactly seven count. For example, "-1111111--11-" gives 1, because
                ' the two-mark run does not match.
                Sng_Antal_lika_rader += XAPI2000.StrCount(Lng_teckenrad, "-1111111-")

                ' The filter alone judges whether the seven-run count is allowed.
                If e_tecken_ratt_utgangsram_serie_sjulingar(aktivt_tvingatfilter(129, Sng_forbi_utgangsfilter), Sng_Antal_lika_rader) = True Then
                    Antalet_rader_lokalt += 1
                    filtreradenkelrad_usystem(Antalet_rader_lokalt) = filtreradenkelrad_usystem(Sng_Rad)
                End If
            Next Sng_Rad

            testade_utgangsrader += 1

            Label6.Text = "Testade  " & Int(testade_utgangsrader * 10000 / totalt_antal_utgangsfilter) / 100 & " %"

            DataGridView2.Rows.Add()
            antalfilter += 1

            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie sjulingar tabell "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(129, Sng_forbi_utgangsfilter)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = Antalet_rader_lokalt
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(Antalet_rader_lokalt * 10000 / Antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = Antalet_kombinationer_utgangsram - Antalet_rader_lokalt
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int((Antalet_kombinationer_utgangsram - Antalet_rader_lokalt) * 10000 / Antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (Antalet_rader_lokalt / Antalet_kombinationer_grundram_fast)) / 100

            ' Shrinks the shared row count that the percentages of the next filter will divide by.
            Antalet_kombinationer_utgangsram = Antalet_rader_lokalt

            My.Application.DoEvents()

        Next Sng_forbi_utgangsfilter

    End Sub

    ''' <summary>
    ''' Six-run version of the pass, using slot 128 and runs of exactly six marks.
    ''' </summary>
    Public Sub Kontrollera_sexlingar_serie_tabell()

        Dim Antalet_rader_lokalt As Single = 0
        Dim Lng_teckenrad As String
        Dim Sng_Antal_lika_rader As Byte

        ' Slot 128 supplies the active filter count and ids.
        For Sng_forbi_utgangsfilter = 1 To Antal_tvingat(128)

            Antalet_rader_lokalt = 0
            For Sng_Rad = 1 To Antalet_kombinationer_utgangsram

                Lng_teckenrad = "-"
                Sng_Antal_lika_rader = 0

                For Sng_Kol = 1 To spelobjekt

                    If Mid(filtreradenkelrad_usystem(Sng_Rad), Sng_Kol, 1) = "1" And utgangssystem(aktivt_tvingatfilter(128, Sng_forbi_utgangsfilter), Sng_Kol, 1) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(128, Sng_forbi_utgangsfilter), e_tecken_utgangsram_serie(aktivt_tvingatfilter(128, Sng_forbi_utgangsfilter), 1, Sng_Kol)) = True Then Lng_teckenrad = Lng_teckenrad & "1" Else Lng_teckenrad = Lng_teckenrad & "-"
                    End If
                    If Mid(filtreradenkelrad_usystem(Sng_Rad), Sng_Kol, 1) = "2" And utgangssystem(aktivt_tvingatfilter(128, Sng_forbi_utgangsfilter), Sng_Kol, 2) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(128, Sng_forbi_utgangsfilter), e_tecken_utgangsram_serie(aktivt_tvingatfilter(128, Sng_forbi_utgangsfilter), 2, Sng_Kol)) = True Then Lng_teckenrad = Lng_teckenrad & "1" Else Lng_teckenrad = Lng_teckenrad & "-"
                    End If
                    If Mid(filtreradenkelrad_usystem(Sng_Rad), Sng_Kol, 1) = "3" And utgangssystem(aktivt_tvingatfilter(128, Sng_forbi_utgangsfilter), Sng_Kol, 3) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(128, Sng_forbi_utgangsfilter), e_tecken_utgangsram_serie(aktivt_tvingatfilter(128, Sng_forbi_utgangsfilter), 3, Sng_Kol)) = True Then Lng_teckenrad = Lng_teckenrad & "1" Else Lng_teckenrad = Lng_teckenrad & "-"
                    End If
                Next Sng_Kol

                Lng_teckenrad = Lng_teckenrad & "-"

                ' Runs of exactly six are matched. A seven-run has a "1" where the closing dash
                ' would be and is not counted.
                Sng_Antal_lika_rader += XAPI2000.StrCount(Lng_teckenrad, "-111111-")

                If e_tecken_ratt_utgangsram_serie_sexlingar(aktivt_tvingatfilter(128, Sng_forbi_utgangsfilter), Sng_Antal_lika_rader) = True Then
                    Antalet_rader_lokalt += 1
                    ' Kept rows are written back from index 1 upward, in their original order.
                    filtreradenkelrad_usystem(Antalet_rader_lokalt) = filtreradenkelrad_usystem(Sng_Rad)
                End If
            Next Sng_Rad

            testade_utgangsrader += 1

            Label6.Text = "Testade  " & Int(testade_utgangsrader * 10000 / totalt_antal_utgangsfilter) / 100 & " %"

            DataGridView2.Rows.Add()
            antalfilter += 1

            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie sexlingar tabell "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(128, Sng_forbi_utgangsfilter)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = Antalet_rader_lokalt
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(Antalet_rader_lokalt * 10000 / Antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = Antalet_kombinationer_utgangsram - Antalet_rader_lokalt
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int((Antalet_kombinationer_utgangsram - Antalet_rader_lokalt) * 10000 / Antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (Antalet_rader_lokalt / Antalet_kombinationer_grundram_fast)) / 100

            ' The next filter scans only the rows kept here.
            Antalet_kombinationer_utgangsram = Antalet_rader_lokalt

            My.Application.DoEvents()

        Next Sng_forbi_utgangsfilter

    End Sub

    ''' <summary>
    ''' Five-run version of the pass, using slot 127 and runs of exactly five marks.
    ''' </summary>
    Public Sub Kontrollera_femlingar_serie_tabell()

        Dim Antalet_rader_lokalt As Single = 0
        Dim Lng_teckenrad As String
        Dim Sng_Antal_lika_rader As Byte

        ' Slot 127 supplies the active filter count and ids.
        For Sng_forbi_utgangsfilter = 1 To Antal_tvingat(127)

            Antalet_rader_lokalt = 0
            For Sng_Rad = 1 To Antalet_kombinationer_utgangsram

                Lng_teckenrad = "-"
                Sng_Antal_lika_rader = 0

                For Sng_Kol = 1 To spelobjekt

                    If Mid(filtreradenkelrad_usystem(Sng_Rad), Sng_Kol, 1) = "1" And utgangssystem(aktivt_tvingatfilter(127, Sng_forbi_utgangsfilter), Sng_Kol, 1) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(127, Sng_forbi_utgangsfilter), e_tecken_utgangsram_serie(aktivt_tvingatfilter(127, Sng_forbi_utgangsfilter), 1, Sng_Kol)) = True Then Lng_teckenrad = Lng_teckenrad & "1" Else Lng_teckenrad = Lng_teckenrad & "-"
                    End If
                    If Mid(filtreradenkelrad_usystem(Sng_Rad), Sng_Kol, 1) = "2" And utgangssystem(aktivt_tvingatfilter(127, Sng_forbi_utgangsfilter), Sng_Kol, 2) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(127, Sng_forbi_utgangsfilter), e_tecken_utgangsram_serie(aktivt_tvingatfilter(127, Sng_forbi_utgangsfilter), 2, Sng_Kol)) = True Then Lng_teckenrad = Lng_teckenrad & "1" Else Lng_teckenrad = Lng_teckenrad & "-"
                    End If
                    If Mid(filtreradenkelrad_usystem(Sng_Rad), Sng_Kol, 1) = "3" And utgangssystem(aktivt_tvingatfilter(127, Sng_forbi_utgangsfilter), Sng_Kol, 3) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(127, Sng_forbi_utgangsfilter), e_tecken_utgangsram_serie(aktivt_tvingatfilter(127, Sng_forbi_utgangsfilter), 3, Sng_Kol)) = True Then Lng_teckenrad = Lng_teckenrad & "1" Else Lng_teckenrad = Lng_teckenrad & "-"
                    End If
                Next Sng_Kol

                Lng_teckenrad = Lng_teckenrad & "-"

                ' Exactly five marks between dashes. For example, "-11111-111111-" gives 1,
                ' because the six-run is not a match.
                Sng_Antal_lika_rader += XAPI2000.StrCount(Lng_teckenrad, "-11111-")

                ' The filter decides whether the five-run count is allowed.
                If e_tecken_ratt_utgangsram_serie_femlingar(aktivt_tvingatfilter(127, Sng_forbi_utgangsfilter), Sng_Antal_lika_rader) = True Then
                    Antalet_rader_lokalt += 1
                    filtreradenkelrad_usystem(Antalet_rader_lokalt) = filtreradenkelrad_usystem(Sng_Rad)
                End If
            Next Sng_Rad

            testade_utgangsrader += 1

            Label6.Text = "Testade  " & Int(testade_utgangsrader * 10000 / totalt_antal_utgangsfilter) / 100 & " %"

            DataGridView2.Rows.Add()
            antalfilter += 1

            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie femligar tabell "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(127, Sng_forbi_utgangsfilter)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = Antalet_rader_lokalt
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(Antalet_rader_lokalt * 10000 / Antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = Antalet_kombinationer_utgangsram - Antalet_rader_lokalt
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int((Antalet_kombinationer_utgangsram - Antalet_rader_lokalt) * 10000 / Antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (Antalet_rader_lokalt / Antalet_kombinationer_grundram_fast)) / 100

            ' Survivors become the row set for any filter applied afterwards.
            Antalet_kombinationer_utgangsram = Antalet_rader_lokalt

            My.Application.DoEvents()

        Next Sng_forbi_utgangsfilter

    End Sub

    ''' <summary>
    ''' Four-run version of the pass, the shortest run length, using slot 126.
    ''' </summary>
    Public Sub Kontrollera_fyrlingar_serie_tabell()

        Dim Antalet_rader_lokalt As Single = 0
        Dim Lng_teckenrad As String
        Dim Sng_Antal_lika_rader As Byte

        ' Slot 126 supplies the active filter count and ids.
        For Sng_forbi_utgangsfilter = 1 To Antal_tvingat(126)

            Antalet_rader_lokalt = 0
            For Sng_Rad = 1 To Antalet_kombinationer_utgangsram

                Lng_teckenrad = "-"
                Sng_Antal_lika_rader = 0

                For Sng_Kol = 1 To spelobjekt

                    If Mid(filtreradenkelrad_usystem(Sng_Rad), Sng_Kol, 1) = "1" And utgangssystem(aktivt_tvingatfilter(126, Sng_forbi_utgangsfilter), Sng_Kol, 1) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(126, Sng_forbi_utgangsfilter), e_tecken_utgangsram_serie(aktivt_tvingatfilter(126, Sng_forbi_utgangsfilter), 1, Sng_Kol)) = True Then Lng_teckenrad = Lng_teckenrad & "1" Else Lng_teckenrad = Lng_teckenrad & "-"
                    End If
                    If Mid(filtreradenkelrad_usystem(Sng_Rad), Sng_Kol, 1) = "2" And utgangssystem(aktivt_tvingatfilter(126, Sng_forbi_utgangsfilter), Sng_Kol, 2) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(126, Sng_forbi_utgangsfilter), e_tecken_utgangsram_serie(aktivt_tvingatfilter(126, Sng_forbi_utgangsfilter), 2, Sng_Kol)) = True Then Lng_teckenrad = Lng_teckenrad & "1" Else Lng_teckenrad = Lng_teckenrad & "-"
                    End If
                    If Mid(filtreradenkelrad_usystem(Sng_Rad), Sng_Kol, 1) = "3" And utgangssystem(aktivt_tvingatfilter(126, Sng_forbi_utgangsfilter), Sng_Kol, 3) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(126, Sng_forbi_utgangsfilter), e_tecken_utgangsram_serie(aktivt_tvingatfilter(126, Sng_forbi_utgangsfilter), 3, Sng_Kol)) = True Then Lng_teckenrad = Lng_teckenrad & "1" Else Lng_teckenrad = Lng_teckenrad & "-"
                    End If
                Next Sng_Kol

                Lng_teckenrad = Lng_teckenrad & "-"

                ' Counts only runs of exactly four. For example, "-1111-11111-" gives 1, since the
                ' five-run is not a match for "-1111-".
                Sng_Antal_lika_rader += XAPI2000.StrCount(Lng_teckenrad, "-1111-")

                ' The filter judges whether the four-run count is acceptable.
                If e_tecken_ratt_utgangsram_serie_fyrlingar(aktivt_tvingatfilter(126, Sng_forbi_utgangsfilter), Sng_Antal_lika_rader) = True Then
                    Antalet_rader_lokalt += 1
                    filtreradenkelrad_usystem(Antalet_rader_lokalt) = filtreradenkelrad_usystem(Sng_Rad)
                End If
            Next Sng_Rad

            testade_utgangsrader += 1

            Label6.Text = "Testade  " & Int(testade_utgangsrader * 10000 / totalt_antal_utgangsfilter) / 100 & " %"

            DataGridView2.Rows.Add()
            antalfilter += 1

            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie fyrlingar tabell "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(126, Sng_forbi_utgangsfilter)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = Antalet_rader_lokalt
            ' The percentage is taken against the rows present before this filter. For example, 40
            ' kept of 80 gives 50.
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(Antalet_rader_lokalt * 10000 / Antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = Antalet_kombinationer_utgangsram - Antalet_rader_lokalt
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int((Antalet_kombinationer_utgangsram - Antalet_rader_lokalt) * 10000 / Antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (Antalet_rader_lokalt / Antalet_kombinationer_grundram_fast)) / 100

            ' Shrinks the shared row count that every later pass loops over.
            Antalet_kombinationer_utgangsram = Antalet_rader_lokalt

            ' Lets the progress label and grid update before the next filter starts.
            My.Application.DoEvents()

        Next Sng_forbi_utgangsfilter

    End Sub


End Class
