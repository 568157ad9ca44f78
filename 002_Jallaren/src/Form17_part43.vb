Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps a row when e_tecken_ratt_utgangsram_serie_singlar_FAT accepts its number of lone
    ''' single digits for the active filter. The digits come from mapping each position through the
    ''' FAT series table, and each of the three signs is counted in its own string. Each filter of
    ''' family 136 works on the rows left by the one before.
    ''' </summary>
    Public Sub Kontrollera_singlar_serie_tabell_fat()
        '--------------------------Lista om sista s  raden i serien passar in...
        Dim sparadebollsystem As Single
        Dim Ratt_rad_sak, Ratt_rad_intersakriktig, Ratt_rad_intersakenhet As String
        Dim Ratt_rad_utfall As String
        ' A Byte holds only 0 to 255, so the sum of the three counts has to stay in that range.
        Dim Antal_ratt_rt_rader_i_Utgangsram As Byte
        ' These counters are Single, so they reach Mid and the array indexes through implicit
        ' conversion to whole numbers.
        Dim i_Tvingat_rad_singlar, ii, i5 As Single
        ' One pass per active filter of family 136. aktivt_tvingatfilter(136, i) gives the filter
        ' used to index utgangssystem and the series tables. With antal_tvingat(136) = 0 the
        ' method does nothing.
        For i_Tvingat_rad_singlar = 1 To antal_tvingat(136)
            ' Resets the write position for the in-place packing; when the row loop ends it is
            ' also the kept count for this filter.
            sparadebollsystem = 0
            ' The upper bound is read once on loop entry, so it is the row count left by the
            ' previous filter.
            For ii = 1 To antalet_kombinationer_utgangsram
                Ratt_rad_sak = "-"
                Ratt_rad_intersakriktig = "-"
                Ratt_rad_intersakenhet = "-"
                Ratt_rad_utfall = ""
                Antal_ratt_rt_rader_i_Utgangsram = 0
                ' Builds one character per position from the sign the row holds there. An allowed
                ' sign ("1", "2" or "3" passing utgangssystem for this filter) adds the value
                ' e_tecken_utgangsram_serie_FAT gives for that sign and position. Any other
                ' character in the row adds nothing, so the string is then shorter than
                ' spelobjekt.
                For i5 = 1 To spelobjekt
                    '-------------Rätt rad 1-------------------
                    'ratt_rad_Sak
                    If Mid(filtreradenkelrad_usystem(ii), i5, 1) = "1" And utgangssystem(aktivt_tvingatfilter(136, i_Tvingat_rad_singlar), i5, 1) = True Then Ratt_rad_utfall = Ratt_rad_utfall + e_tecken_utgangsram_serie_FAT((aktivt_tvingatfilter(136, i_Tvingat_rad_singlar)), 1, i5)
                    If Mid(filtreradenkelrad_usystem(ii), i5, 1) = "2" And utgangssystem(aktivt_tvingatfilter(136, i_Tvingat_rad_singlar), i5, 2) = True Then Ratt_rad_utfall = Ratt_rad_utfall + e_tecken_utgangsram_serie_FAT((aktivt_tvingatfilter(136, i_Tvingat_rad_singlar)), 2, i5)
                    If Mid(filtreradenkelrad_usystem(ii), i5, 1) = "3" And utgangssystem(aktivt_tvingatfilter(136, i_Tvingat_rad_singlar), i5, 3) = True Then Ratt_rad_utfall = Ratt_rad_utfall + e_tecken_utgangsram_serie_FAT((aktivt_tvingatfilter(136, i_Tvingat_rad_singlar)), 3, i5)
                    ' A sign the filter does not allow writes "-", which keeps the position in the
                    ' string and breaks any run across it.
                    If Mid(filtreradenkelrad_usystem(ii), i5, 1) = "1" And utgangssystem(aktivt_tvingatfilter(136, i_Tvingat_rad_singlar), i5, 1) = False Then Ratt_rad_utfall = Ratt_rad_utfall + "-"
                    If Mid(filtreradenkelrad_usystem(ii), i5, 1) = "2" And utgangssystem(aktivt_tvingatfilter(136, i_Tvingat_rad_singlar), i5, 2) = False Then Ratt_rad_utfall = Ratt_rad_utfall + "-"
                    If Mid(filtreradenkelrad_usystem(ii), i5, 1) = "3" And utgangssystem(aktivt_tvingatfilter(136, i_Tvingat_rad_singlar), i5, 3) = False Then Ratt_rad_utfall = Ratt_rad_utfall + "-"
                Next i5
                ' The same mapped text goes into three strings, one per sign. Each starts with "-"
                ' so that a match at the first position is still framed by separators.
                Ratt_rad_sak = Ratt_rad_sak + Ratt_rad_utfall
                Ratt_rad_intersakriktig = Ratt_rad_intersakriktig + Ratt_rad_utfall
                Ratt_rad_intersakenhet = Ratt_rad_intersakenhet + Ratt_rad_utfall
                ' Each string is passed to StrRep with "-" and the two digits it is not counted
                ' for. This pairs "1" with Ratt_rad_sak, "2" with Ratt_rad_intersakriktig and "3"
                ' with Ratt_rad_intersakenhet in the count below.
                StrRep("2", "-", Ratt_rad_sak)
                StrRep("3", "-", Ratt_rad_sak)
                StrRep("1", "-", Ratt_rad_intersakriktig)
                StrRep("3", "-", Ratt_rad_intersakriktig)
                StrRep("1", "-", Ratt_rad_intersakenhet)
                StrRep("2", "-", Ratt_rad_intersakenhet)
                ' The closing "-" frames a match at the last position. The count then adds the
                ' "-1-", "-2-" and "-3-" matches, which are digits standing alone between
                ' separators. For example, mapped text "11-1" gives "-11-1-": the last "1" counts
                ' once and the pair "11" not at all.
                Ratt_rad_sak = Ratt_rad_sak + "-"
                Ratt_rad_intersakriktig = Ratt_rad_intersakriktig + "-"
                Ratt_rad_intersakenhet = Ratt_rad_intersakenhet + "-"
                '-------------Rätt rad 1 slut-------------------
                Antal_ratt_rt_rader_i_Utgangsram = StrCount(Ratt_rad_sak, "-1-") + StrCount(Ratt_rad_intersakriktig, "-2-") + StrCount(Ratt_rad_intersakenhet, "-3-")
                ' The count goes with the filter to e_tecken_ratt_utgangsram_serie_singlar_FAT.
                ' True keeps the row; anything else drops it.
                If e_tecken_ratt_utgangsram_serie_singlar_FAT(aktivt_tvingatfilter(136, i_Tvingat_rad_singlar), Antal_ratt_rt_rader_i_Utgangsram) = True Then

                    ' In-place packing. The write index never passes ii, so every row is read
                    ' before a write can reach its slot. Kept rows stay in their original order,
                    ' and entries past the new count are left as they were and ignored once the
                    ' count is cut.
                    sparadebollsystem = sparadebollsystem + 1
                    filtreradenkelrad_usystem(sparadebollsystem) = filtreradenkelrad_usystem(ii)
                End If
            Next ii
            ' testade_utgangsrader counts finished filters across all families. The shown
            ' percentage is truncated to two decimals: 7 of 40 gives Int(70000 / 40) / 100 = 17.5.
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(testade_utgangsrader * 10000 / totalt_antal_utgangsfilter) / 100 & " %"
            ' antalfilter indexes the grid rows, so after Rows.Add and the increment the new row
            ' is antalfilter - 1. This holds only while antalfilter equals the number of rows
            ' already written.
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie singlar FAT-tabell "
            ' Column 1 shows the filter identifier and column 2 the kept count.
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = (aktivt_tvingatfilter(136, i_Tvingat_rad_singlar))
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = sparadebollsystem
            ' Kept share of the rows that entered this filter, truncated to two decimals: 250 kept
            ' of 1000 gives Int(2500000 / 1000) / 100 = 25. It must run before the count is
            ' replaced below, or it would always read 100.
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int((10000 * sparadebollsystem) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - sparadebollsystem
            ' The removed share uses the same base. Both shares are truncated downward, so
            ' together they never exceed 100.
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int((10000 * (antalet_kombinationer_utgangsram - sparadebollsystem)) / antalet_kombinationer_utgangsram) / 100
            ' Column 6 divides the kept count by antalet_kombinationer_grundram_fast rather than
            ' by the rows entering this filter, so it shows what remains of that total after this
            ' filter.
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (sparadebollsystem / antalet_kombinationer_grundram_fast)) / 100

            ' Cutting the live count here is what makes the next filter, and the next method, see
            ' only the kept rows.
            antalet_kombinationer_utgangsram = sparadebollsystem
            ' Lets the form repaint the label and grid between filters; other queued UI events
            ' also run while this loop is still in progress.
            My.Application.DoEvents()
        Next i_Tvingat_rad_singlar

    End Sub

    ''' <summary>
    ''' Keeps rows by matching runs of exactly thirteen consecutive qualifying positions, checking
    ''' each filter of family 135 in turn against the rows left by the previous one.
    ''' </summary>
    Public Sub Kontrollera_trettlingar_serie_tabell()
        '--------------------------Lista om sista s  raden i serien passar in...Trettlingar
        Dim sparadebollsystem As Single
        Dim Ratt_rad_sak As String
        Dim Ratt_rad_trettlingar As Byte
        Dim i_Tvingat_rad_trettlingar As Integer
        For i_Tvingat_rad_trettlingar = 1 To antal_tvingat(135)
            sparadebollsystem = 0
            ' ii and i5 are not declared in this method, so they resolve to variables outside it
            ' and are shared with any other code using those names.
            For ii = 1 To antalet_kombinationer_utgangsram
                Ratt_rad_sak = "-"
                Ratt_rad_trettlingar = 0
                ' A position adds a character only when the row's sign there is allowed by
                ' utgangssystem for the filter. It adds "1" when e_serie_tabell_val accepts the
                ' value e_tecken_utgangsram_serie gives for that sign and position, and "-" when
                ' it does not. A disallowed sign, or any character other than "1" to "3", adds
                ' nothing, so its neighbours join up.
                For i5 = 1 To spelobjekt
                    '-------------Rätt rad 2-------------------
                    'ratt_rad_Sak
                    If Mid(filtreradenkelrad_usystem(ii), i5, 1) = "1" And utgangssystem(aktivt_tvingatfilter(135, i_Tvingat_rad_trettlingar), i5, 1) = True Then
                        ' Both lookups use the same filter, so the series value and whether it is
                        ' accepted come from that filter's tables.
                        If e_serie_tabell_val(aktivt_tvingatfilter(135, i_Tvingat_rad_trettlingar), e_tecken_utgangsram_serie(aktivt_tvingatfilter(135, i_Tvingat_rad_trettlingar), 1, i5)) = True Then
                            Ratt_rad_sak = Ratt_rad_sak + "1"
                        Else
                            Ratt_rad_sak = Ratt_rad_sak + "-"
                        End If
                    End If

                    If Mid(filtreradenkelrad_usystem(ii), i5, 1) = "2" And utgangssystem(aktivt_tvingatfilter(135, i_Tvingat_rad_trettlingar), i5, 2) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(135, i_Tvingat_rad_trettlingar), e_tecken_utgangsram_serie(aktivt_tvingatfilter(135, i_Tvingat_rad_trettlingar), 2, i5)) = True Then
                            Ratt_rad_sak = Ratt_rad_sak + "1"
                        Else
                            Ratt_rad_sak = Ratt_rad_sak + "-"
                        End If
                    End If
                    If Mid(filtreradenkelrad_usystem(ii), i5, 1) = "3" And utgangssystem(aktivt_tvingatfilter(135, i_Tvingat_rad_trettlingar), i5, 3) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(135, i_Tvingat_rad_trettlingar), e_tecken_utgangsram_serie(aktivt_tvingatfilter(135, i_Tvingat_rad_trettlingar), 3, i5)) = True Then
                            Ratt_rad_sak = Ratt_rad_sak + "1"
                        Else
                            Ratt_rad_sak = Ratt_rad_sak + "-"
                        End If
                    End If

                Next i5
                ' The closing "-" pairs with the opening one so a run touching either end is
                ' framed.
                Ratt_rad_sak = Ratt_rad_sak + "-"
                '-------------Rätt rad 2 slut-------------------
                Ratt_rad_trettlingar = Ratt_rad_trettlingar + StrCount(Ratt_rad_sak, "-1111111111111-")


                ' The pattern matches only a run of exactly thirteen "1". Thirteen qualifying
                ' positions give "-" plus thirteen "1" plus "-" and a count of 1, while twelve or
                ' fourteen in a row give 0. e_tecken_ratt_utgangsram_serie_trettlingar then
                ' decides keep or drop from that count.
                If e_tecken_ratt_utgangsram_serie_trettlingar(aktivt_tvingatfilter(135, i_Tvingat_rad_trettlingar), Ratt_rad_trettlingar) = True Then

                    sparadebollsystem = sparadebollsystem + 1
                    ' Same packing as the other methods: the write slot never passes ii, and kept
                    ' rows keep their order.
                    filtreradenkelrad_usystem(sparadebollsystem) = filtreradenkelrad_usystem(ii)
                End If
            Next ii
            ' Progress and grid output follow the same layout as the other families; only the
            ' label in column 0 differs.
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(testade_utgangsrader * 10000 / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie trettlingar tabell "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = (aktivt_tvingatfilter(135, i_Tvingat_rad_trettlingar))
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = sparadebollsystem
            ' The base is the count before this filter; it is replaced only after the row is
            ' written.
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int((10000 * sparadebollsystem) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - sparadebollsystem
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int((10000 * (antalet_kombinationer_utgangsram - sparadebollsystem)) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (sparadebollsystem / antalet_kombinationer_grundram_fast)) / 100

            ' The reduced count becomes the input size for the next filter of this family and for
            ' later calls.
            antalet_kombinationer_utgangsram = sparadebollsystem
            My.Application.DoEvents()
        Next i_Tvingat_rad_trettlingar

    End Sub

    ''' <summary>
    ''' Same procedure as the thirteen-run check, for family 134 and runs of exactly twelve.
    ''' </summary>
    Public Sub Kontrollera_tolvingar_serie_tabell()
        '--------------------------Lista om sista s  raden i serien passar in...Tolvingar
        Dim sparadebollsystem As Single
        Dim Ratt_rad_sak As String
        Dim Ratt_rad_tolvingar As Byte
        Dim i_Tvingat_rad_tolvingar As Integer
        ' Each filter sees only the survivors of the previous one, because the count is cut at the
        ' end of every pass.
        For i_Tvingat_rad_tolvingar = 1 To antal_tvingat(134)
            sparadebollsystem = 0
            For ii = 1 To antalet_kombinationer_utgangsram
                Ratt_rad_sak = "-"
                Ratt_rad_tolvingar = 0
                ' Mapping as in the other table methods. An allowed sign becomes "1" or "-"
                ' through e_serie_tabell_val; a disallowed sign adds nothing.
                For i5 = 1 To spelobjekt
                    '-------------Rätt rad 2-------------------
                    'ratt_rad_Sak
                    If Mid(filtreradenkelrad_usystem(ii), i5, 1) = "1" And utgangssystem(aktivt_tvingatfilter(134, i_Tvingat_rad_tolvingar), i5, 1) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(134, i_Tvingat_rad_tolvingar), e_tecken_utgangsram_serie(aktivt_tvingatfilter(134, i_Tvingat_rad_tolvingar), 1, i5)) = True Then
                            Ratt_rad_sak = Ratt_rad_sak + "1"
                        Else
                            Ratt_rad_sak = Ratt_rad_sak + "-"
                        End If
                    End If

                    If Mid(filtreradenkelrad_usystem(ii), i5, 1) = "2" And utgangssystem(aktivt_tvingatfilter(134, i_Tvingat_rad_tolvingar), i5, 2) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(134, i_Tvingat_rad_tolvingar), e_tecken_utgangsram_serie(aktivt_tvingatfilter(134, i_Tvingat_rad_tolvingar), 2, i5)) = True Then
                            Ratt_rad_sak = Ratt_rad_sak + "1"
                        Else
                            Ratt_rad_sak = Ratt_rad_sak + "-"
                        End If
                    End If
                    If Mid(filtreradenkelrad_usystem(ii), i5, 1) = "3" And utgangssystem(aktivt_tvingatfilter(134, i_Tvingat_rad_tolvingar), i5, 3) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(134, i_Tvingat_rad_tolvingar), e_tecken_utgangsram_serie(aktivt_tvingatfilter(134, i_Tvingat_rad_tolvingar), 3, i5)) = True Then
                            Ratt_rad_sak = Ratt_rad_sak + "1"
                        Else
                            Ratt_rad_sak = Ratt_rad_sak + "-"
                        End If
                    End If

                Next i5
                ' With the framing dashes, a run of exactly twelve counts once as
                ' "-111111111111-". A run of thirteen has no "-" after its twelfth "1", so it
                ' counts 0.
                Ratt_rad_sak = Ratt_rad_sak + "-"
                '-------------Rätt rad 2 slut-------------------
                Ratt_rad_tolvingar = Ratt_rad_tolvingar + StrCount(Ratt_rad_sak, "-111111111111-")

                ' True from e_tecken_ratt_utgangsram_serie_tolvingar keeps the row.
                If e_tecken_ratt_utgangsram_serie_tolvingar(aktivt_tvingatfilter(134, i_Tvingat_rad_tolvingar), Ratt_rad_tolvingar) = True Then

                    sparadebollsystem = sparadebollsystem + 1
                    ' Packs the kept row to the front. Reading index ii is always at or ahead of
                    ' the write index, so no unread row is overwritten.
                    filtreradenkelrad_usystem(sparadebollsystem) = filtreradenkelrad_usystem(ii)

                End If
            Next ii
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(testade_utgangsrader * 10000 / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie tolvingar tabell "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = (aktivt_tvingatfilter(134, i_Tvingat_rad_tolvingar))
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = sparadebollsystem
            ' Share kept of the rows entering this filter, computed before the count is reduced.
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int((10000 * sparadebollsystem) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - sparadebollsystem
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int((10000 * (antalet_kombinationer_utgangsram - sparadebollsystem)) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (sparadebollsystem / antalet_kombinationer_grundram_fast)) / 100

            ' From here on only the kept rows are live for later filters.
            antalet_kombinationer_utgangsram = sparadebollsystem
            My.Application.DoEvents()
        Next i_Tvingat_rad_tolvingar

    End Sub

    ''' <summary>
    ''' Same procedure for family 133, where a match is a run of exactly eleven qualifying
    ''' positions.
    ''' </summary>
    Public Sub Kontrollera_elvingar_serie_tabell()
        '--------------------------Lista om sista s  raden i serien passar in...elvingar
        Dim sparadebollsystem As Single
        Dim Ratt_rad_sak As String
        Dim Ratt_rad_elvingar As Byte
        Dim i_Tvingat_rad_elvingar As Integer
        ' Filters of family 133 run in the order aktivt_tvingatfilter lists them, each on the
        ' result of the previous one.
        For i_Tvingat_rad_elvingar = 1 To antal_tvingat(133)
            sparadebollsystem = 0
            For ii = 1 To antalet_kombinationer_utgangsram
                Ratt_rad_sak = "-"
                Ratt_rad_elvingar = 0
                ' Positions whose sign the filter does not allow add no character, so the runs on
                ' either side of them merge.
                For i5 = 1 To spelobjekt
                    '-------------Rätt rad 2-------------------
                    'ratt_rad_Sak
                    If Mid(filtreradenkelrad_usystem(ii), i5, 1) = "1" And utgangssystem(aktivt_tvingatfilter(133, i_Tvingat_rad_elvingar), i5, 1) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(133, i_Tvingat_rad_elvingar), e_tecken_utgangsram_serie(aktivt_tvingatfilter(133, i_Tvingat_rad_elvingar), 1, i5)) = True Then
                            Ratt_rad_sak = Ratt_rad_sak + "1"
                        Else
                            Ratt_rad_sak = Ratt_rad_sak + "-"
                        End If
                    End If

                    If Mid(filtreradenkelrad_usystem(ii), i5, 1) = "2" And utgangssystem(aktivt_tvingatfilter(133, i_Tvingat_rad_elvingar), i5, 2) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(133, i_Tvingat_rad_elvingar), e_tecken_utgangsram_serie(aktivt_tvingatfilter(133, i_Tvingat_rad_elvingar), 2, i5)) = True Then
                            Ratt_rad_sak = Ratt_rad_sak + "1"
                        Else
                            Ratt_rad_sak = Ratt_rad_sak + "-"
                        End If
                    End If
                    If Mid(filtreradenkelrad_usystem(ii), i5, 1) = "3" And utgangssystem(aktivt_tvingatfilter(133, i_Tvingat_rad_elvingar), i5, 3) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(133, i_Tvingat_rad_elvingar), e_tecken_utgangsram_serie(aktivt_tvingatfilter(133, i_Tvingat_rad_elvingar), 3, i5)) = True Then
                            Ratt_rad_sak = Ratt_rad_sak + "1"
                        Else
                            Ratt_rad_sak = Ratt_rad_sak + "-"
                        End If
                    End If

                Next i5
                ' The framing dashes make the count exact. "-" + eleven "1" + "-1-" counts 1, and
                ' the lone "1" after it does not count.
                Ratt_rad_sak = Ratt_rad_sak + "-"
                '-------------Rätt rad 2 slut-------------------
                Ratt_rad_elvingar = Ratt_rad_elvingar + StrCount(Ratt_rad_sak, "-11111111111-")

                ' The count goes to e_tecken_ratt_utgangsram_serie_elvingar; True keeps the row.
                If e_tecken_ratt_utgangsram_serie_elvingar(aktivt_tvingatfilter(133, i_Tvingat_rad_elvingar), Ratt_rad_elvingar) = True Then

                    sparadebollsystem = sparadebollsystem + 1
                    ' Compacts kept rows toward the front, in order; stale entries beyond the new
                    ' count are never read again.
                    filtreradenkelrad_usystem(sparadebollsystem) = filtreradenkelrad_usystem(ii)

                End If
            Next ii
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(testade_utgangsrader * 10000 / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie elvingar tabell "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = (aktivt_tvingatfilter(133, i_Tvingat_rad_elvingar))
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = sparadebollsystem
            ' Percentages are truncated to two decimals on the count that entered this filter.
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int((10000 * sparadebollsystem) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - sparadebollsystem
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int((10000 * (antalet_kombinationer_utgangsram - sparadebollsystem)) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (sparadebollsystem / antalet_kombinationer_grundram_fast)) / 100

            ' Replacing the count after the grid row is written keeps the shares above based on
            ' the input size.
            antalet_kombinationer_utgangsram = sparadebollsystem
            ' Repaints progress before the next filter starts.
            My.Application.DoEvents()
        Next i_Tvingat_rad_elvingar

    End Sub

    ''' <summary>
    ''' Same procedure for family 132, where a match is a run of exactly ten qualifying positions.
    ''' </summary>
    Public Sub Kontrollera_tiolingar_serie_tabell()
        '--------------------------Lista om sista s  raden i serien passar in...tiolingar
        Dim sparadebollsystem As Single
        Dim Ratt_rad_sak As String
        Dim Ratt_rad_tiolingar As Byte
        Dim i_Tvingat_rad_tiolingar As Integer
        ' With antal_tvingat(132) = 0 no row is written and the live count is unchanged.
        For i_Tvingat_rad_tiolingar = 1 To antal_tvingat(132)
            sparadebollsystem = 0
            For ii = 1 To antalet_kombinationer_utgangsram
                Ratt_rad_sak = "-"
                Ratt_rad_tiolingar = 0
                ' One character per allowed position: "1" if e_serie_tabell_val accepts the series
                ' value, "-" otherwise.
                For i5 = 1 To spelobjekt
                    '-------------Rätt rad 2-------------------
                    'ratt_rad_Sak
                    If Mid(filtreradenkelrad_usystem(ii), i5, 1) = "1" And utgangssystem(aktivt_tvingatfilter(132, i_Tvingat_rad_tiolingar), i5, 1) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(132, i_Tvingat_rad_tiolingar), e_tecken_utgangsram_serie(aktivt_tvingatfilter(132, i_Tvingat_rad_tiolingar), 1, i5)) = True Then
                            Ratt_rad_sak = Ratt_rad_sak + "1"
                        Else
                            Ratt_rad_sak = Ratt_rad_sak + "-"
                        End If
                    End If

                    If Mid(filtreradenkelrad_usystem(ii), i5, 1) = "2" And utgangssystem(aktivt_tvingatfilter(132, i_Tvingat_rad_tiolingar), i5, 2) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(132, i_Tvingat_rad_tiolingar), e_tecken_utgangsram_serie(aktivt_tvingatfilter(132, i_Tvingat_rad_tiolingar), 2, i5)) = True Then
                            Ratt_rad_sak = Ratt_rad_sak + "1"
                        Else
                            Ratt_rad_sak = Ratt_rad_sak + "-"
                        End If
                    End If
                    If Mid(filtreradenkelrad_usystem(ii), i5, 1) = "3" And utgangssystem(aktivt_tvingatfilter(132, i_Tvingat_rad_tiolingar), i5, 3) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(132, i_Tvingat_rad_tiolingar), e_tecken_utgangsram_serie(aktivt_tvingatfilter(132, i_Tvingat_rad_tiolingar), 3, i5)) = True Then
                            Ratt_rad_sak = Ratt_rad_sak + "1"
                        Else
                            Ratt_rad_sak = Ratt_rad_sak + "-"
                        End If
                    End If

                Next i5
                ' The closing "-" lets a run of ten ending at the last mapped position match.
                Ratt_rad_sak = Ratt_rad_sak + "-"
                '-------------Rätt rad 2 slut-------------------
                Ratt_rad_tiolingar = Ratt_rad_tiolingar + StrCount(Ratt_rad_sak, "-1111111111-")

                ' The pattern matches only a run of exactly ten, so eleven in a row gives 0. The
                ' resulting count is checked by e_tecken_ratt_utgangsram_serie_tiolingar.
                If e_tecken_ratt_utgangsram_serie_tiolingar(aktivt_tvingatfilter(132, i_Tvingat_rad_tiolingar), Ratt_rad_tiolingar) = True Then

                    sparadebollsystem = sparadebollsystem + 1
                    ' In-place packing as elsewhere; the count written here becomes the new row
                    ' total.
                    filtreradenkelrad_usystem(sparadebollsystem) = filtreradenkelrad_usystem(ii)

                End If
            Next ii
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(testade_utgangsrader * 10000 / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie tiolingar tabell "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = (aktivt_tvingatfilter(132, i_Tvingat_rad_tiolingar))
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = sparadebollsystem
            ' Kept share of the rows that entered this filter, truncated to two decimals.
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int((10000 * sparadebollsystem) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - sparadebollsystem
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int((10000 * (antalet_kombinationer_utgangsram - sparadebollsystem)) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (sparadebollsystem / antalet_kombinationer_grundram_fast)) / 100

            ' The remaining rows are the input for whatever filter runs next.
            antalet_kombinationer_utgangsram = sparadebollsystem
            ' Yields to the UI so the progress label and grid update between filters.
            My.Application.DoEvents()
        Next i_Tvingat_rad_tiolingar

    End Sub


End Class
