Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies every forced five-run filter in turn. Each pass keeps only rows whose count of
    ''' exactly-five runs is marked allowed for that filter. Survivors are packed to the front of
    ''' filtreradenkelrad_usystem and antalet_kombinationer_utgangsram shrinks, so later filters and
    ''' later Kontrollera methods see only the rows earlier ones kept.
    ''' </summary>
    Sub Kontrollera_femlingar_serie_1x2_urad()
        ' This is Single, so the percentage divisions below are floating point and a zero row
        ' count does not raise DivideByZeroException.
        Dim antal_kvar As Single = 0
        Dim str As String
        ' Run count for one row. It is reset for every row and used directly as the second index
        ' of the allowed-count table.
        Dim antaltrippel As Byte
        Dim test As Byte

        ' Slot 99 of antal_tvingat and aktivt_tvingatfilter holds this kind's forced filters. If
        ' the count is zero the loop body never runs, and nothing is changed or logged.
        For tvingat = 1 To antal_tvingat(99)

            antal_kvar = 0

            ' The upper bound is read once when the loop starts, so it stays the pre-filter count
            ' even while survivors are written below.
            For i = 1 To antalet_kombinationer_utgangsram

                ' The leading dash is a left border, so a run that starts at the first position
                ' can still match the dash-delimited pattern.
                str = "-"
                antaltrippel = 0
                For o = 1 To spelobjekt
                    ' Each row character is 1, 2 or 3, so at most one of the three tests below
                    ' succeeds; test records whether one did.
                    test = 0
                    ' A position is a hit when the filter's system marks the row's own sign at
                    ' that position; every other combination is a miss.
                    If utgangssystem(aktivt_tvingatfilter(99, tvingat), o, 1) And Mid(filtreradenkelrad_usystem(i), o, 1) = "1" Then
                        str = str & "X"
                        test = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(99, tvingat), o, 2) And Mid(filtreradenkelrad_usystem(i), o, 1) = "2" Then
                        str = str & "X"
                        test = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(99, tvingat), o, 3) And Mid(filtreradenkelrad_usystem(i), o, 1) = "3" Then
                        str = str & "X"
                        test = 1
                    End If
                    ' Appending a dash on a miss keeps str at exactly one character per position,
                    ' so only adjacent positions can form a run. Example: hits at positions 1 to 5
                    ' and 7 of a 13-position row give "-XXXXX-X------" before the closing dash.
                    If test = 0 Then
                        str = str & "-"
                    End If
                Next o

                ' The right border lets a run that ends at the last position be delimited too.
                str = str & "-"

                ' The pattern needs a dash on both sides, so only runs of exactly five count; a
                ' run of six contains no "-XXXXX-" and adds nothing. In the example above the
                ' count is 1.
                antaltrippel = antaltrippel + StrCount(str, "-XXXXX-")

                ' The allowed-count table is indexed by filter and run count; an entry of True
                ' keeps the row.
                If antal_serie_1x2_uradfemlingar_utgangssystem(aktivt_tvingatfilter(99, tvingat), antaltrippel) = True Then
                    antal_kvar = antal_kvar + 1
                    ' antal_kvar never exceeds i, so this write only lands on a slot already read.
                    ' That lets the array be filtered in place without a second buffer.
                    filtreradenkelrad_usystem(antal_kvar) = filtreradenkelrad_usystem(i)
                End If
            Next i
            ' testade_utgangsrader and totalt_antal_utgangsfilter are shared by every Kontrollera
            ' method, so the label shows overall progress rather than this kind's.
            testade_utgangsrader = testade_utgangsrader + 1
            ' Int(10000 * a / b) / 100 truncates to two decimals: 3 filters of 8 gives 3750, shown
            ' as 37.5 %.
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"

            ' antalfilter is kept equal to the grid's row count, so the row just added sits at
            ' index antalfilter - 1.
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie femlingar Urad"
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(99, tvingat)

            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antal_kvar
            ' Percentages are taken against the count before this filter. Example: 37 kept of 120
            ' gives 3083.33, truncated to 3083 and shown as 30.83.
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antal_kvar / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antal_kvar
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antal_kvar) / antalet_kombinationer_utgangsram) / 100
            ' This column is measured against antalet_kombinationer_grundram_fast instead, giving
            ' the share of the fixed base frame still alive after all filters so far.
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antal_kvar / antalet_kombinationer_grundram_fast)) / 100
            ' This must come after the grid cells, which need the pre-filter count. From here on
            ' only the compacted survivors are in play.
            antalet_kombinationer_utgangsram = antal_kvar
            ' Lets the label and grid repaint during a long run; other queued UI events can also
            ' run at this point.
            My.Application.DoEvents()
        Next tvingat
    End Sub

    ''' <summary>
    ''' Same in-place filtering as the five-run check, but it counts exactly-four runs. A second
    ''' scoring mode can be chosen per filter through
    ''' antal_serie_1x2_uradfyrlingar_utgangssystem_typning.
    ''' </summary>
    Sub Kontrollera_fyrlingar_serie_1x2_urad()
        Dim antal_kvar As Single = 0
        Dim str As String
        Dim antaltrippel As Byte
        Dim test As Byte

        For tvingat = 1 To antal_tvingat(98)

            antal_kvar = 0

            For i = 1 To antalet_kombinationer_utgangsram

                str = "-"
                antaltrippel = 0
                For o = 1 To spelobjekt
                    test = 0
                    ' The mode flag depends only on the filter, so every position of a row is
                    ' scored the same way even though it is read per position.
                    If antal_serie_1x2_uradfyrlingar_utgangssystem_typning(aktivt_tvingatfilter(98, tvingat)) = False Then
                        ' False mode matches the five-run check: one X or dash per position, so
                        ' four adjacent hits make a run.
                        If utgangssystem(aktivt_tvingatfilter(98, tvingat), o, 1) And Mid(filtreradenkelrad_usystem(i), o, 1) = "1" Then
                            str = str & "X"
                            test = 1
                        End If
                        If utgangssystem(aktivt_tvingatfilter(98, tvingat), o, 2) And Mid(filtreradenkelrad_usystem(i), o, 1) = "2" Then
                            str = str & "X"
                            test = 1
                        End If
                        If utgangssystem(aktivt_tvingatfilter(98, tvingat), o, 3) And Mid(filtreradenkelrad_usystem(i), o, 1) = "3" Then
                            str = str & "X"
                            test = 1
                        End If
                        If test = 0 Then
                            str = str & "-"
                        End If
                    Else
                        ' True mode appends an X per hit and nothing for misses or uncovered
                        ' positions, so str becomes a border, one X per hit, and a border. The
                        ' pattern then matches exactly when the row has four hits in total,
                        ' wherever they lie: hits at positions 2, 5, 9 and 12 give "-XXXX-" and a
                        ' count of 1, while five hits give 0.
                        If utgangssystem(aktivt_tvingatfilter(98, tvingat), o, 1) Or utgangssystem(aktivt_tvingatfilter(98, tvingat), o, 2) Or utgangssystem(aktivt_tvingatfilter(98, tvingat), o, 3) Then
                            If utgangssystem(aktivt_tvingatfilter(98, tvingat), o, 1) And Mid(filtreradenkelrad_usystem(i), o, 1) = "1" Then
                                str = str & "X"
                            End If
                            If utgangssystem(aktivt_tvingatfilter(98, tvingat), o, 2) And Mid(filtreradenkelrad_usystem(i), o, 1) = "2" Then
                                str = str & "X"
                            End If
                            If utgangssystem(aktivt_tvingatfilter(98, tvingat), o, 3) And Mid(filtreradenkelrad_usystem(i), o, 1) = "3" Then
                                str = str & "X"
                            End If
                        End If
                    End If
                Next o

                str = str & "-"

                ' In True mode the count is 0 or 1; in False mode it is the number of separate
                ' exactly-four runs.
                antaltrippel = antaltrippel + StrCount(str, "-XXXX-")

                ' In True mode only table entries 0 and 1 are ever consulted. Entry 1 decides rows
                ' with exactly four hits and entry 0 decides all other rows.
                If antal_serie_1x2_uradfyrlingar_utgangssystem(aktivt_tvingatfilter(98, tvingat), antaltrippel) = True Then
                    antal_kvar = antal_kvar + 1
                    filtreradenkelrad_usystem(antal_kvar) = filtreradenkelrad_usystem(i)
                End If
            Next i
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"

            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie Fyrlingar Urad"
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(98, tvingat)

            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antal_kvar
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antal_kvar / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antal_kvar
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antal_kvar) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antal_kvar / antalet_kombinationer_grundram_fast)) / 100
            antalet_kombinationer_utgangsram = antal_kvar
            My.Application.DoEvents()
        Next tvingat
    End Sub

    ''' <summary>
    ''' Exactly-three-run version of the same filter, with no alternate mode. Every position always
    ''' adds one character, so only adjacent hits join.
    ''' </summary>
    Sub Kontrollera_tripplar_serie_1x2_urad()
        Dim antal_kvar As Single = 0
        Dim str As String
        Dim antaltrippel As Byte
        Dim test As Byte

        For tvingat = 1 To antal_tvingat(97)

            antal_kvar = 0

            For i = 1 To antalet_kombinationer_utgangsram

                str = "-"
                antaltrippel = 0
                For o = 1 To spelobjekt
                    test = 0
                    ' Hit test against the slot-97 filter; the scoring is otherwise the same as
                    ' the five-run check.
                    If utgangssystem(aktivt_tvingatfilter(97, tvingat), o, 1) And Mid(filtreradenkelrad_usystem(i), o, 1) = "1" Then
                        str = str & "X"
                        test = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(97, tvingat), o, 2) And Mid(filtreradenkelrad_usystem(i), o, 1) = "2" Then
                        str = str & "X"
                        test = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(97, tvingat), o, 3) And Mid(filtreradenkelrad_usystem(i), o, 1) = "3" Then
                        str = str & "X"
                        test = 1
                    End If
                    If test = 0 Then
                        str = str & "-"
                    End If
                Next o

                str = str & "-"

                ' A run of three bounded by misses or borders counts once, and "-XXXX-" holds no
                ' "-XXX-", so runs of four are ignored here. Example: "-XXX-XXXX-" gives 1.
                antaltrippel = antaltrippel + StrCount(str, "-XXX-")

                If antal_serie_1x2_uradtripplar_utgangssystem(aktivt_tvingatfilter(97, tvingat), antaltrippel) = True Then
                    antal_kvar = antal_kvar + 1
                    filtreradenkelrad_usystem(antal_kvar) = filtreradenkelrad_usystem(i)
                End If
            Next i
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"

            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie Tripplar Urad"
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(97, tvingat)

            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antal_kvar
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antal_kvar / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antal_kvar
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antal_kvar) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antal_kvar / antalet_kombinationer_grundram_fast)) / 100
            antalet_kombinationer_utgangsram = antal_kvar
            My.Application.DoEvents()
        Next tvingat
    End Sub

    ''' <summary>
    ''' Exactly-two-run filter with the same two scoring modes as the four-run check, selected by
    ''' antal_serie_1x2_uraddubbletter_utgangssystem_typning.
    ''' </summary>
    Sub Kontrollera_dubbletter_serie_1x2_urad()
        Dim antal_kvar As Single = 0
        Dim str As String
        Dim antaltrippel As Byte
        Dim test As Byte

        For tvingat = 1 To antal_tvingat(96)

            antal_kvar = 0

            For i = 1 To antalet_kombinationer_utgangsram

                str = "-"
                antaltrippel = 0
                test = 0
                For o = 1 To spelobjekt
                    test = 0
                    If antal_serie_1x2_uraddubbletter_utgangssystem_typning(aktivt_tvingatfilter(96, tvingat)) = False Then
                        If utgangssystem(aktivt_tvingatfilter(96, tvingat), o, 1) And Mid(filtreradenkelrad_usystem(i), o, 1) = "1" Then
                            str = str & "X"
                            test = 1
                        End If
                        If utgangssystem(aktivt_tvingatfilter(96, tvingat), o, 2) And Mid(filtreradenkelrad_usystem(i), o, 1) = "2" Then
                            str = str & "X"
                            test = 1
                        End If
                        If utgangssystem(aktivt_tvingatfilter(96, tvingat), o, 3) And Mid(filtreradenkelrad_usystem(i), o, 1) = "3" Then
                            str = str & "X"
                            test = 1
                        End If
                        If test = 0 Then
                            str = str & "-"
                        End If
                    Else
                        ' True mode skips misses and uncovered positions entirely, so the check
                        ' reduces to exactly two hits in the whole row. Example: hits at positions
                        ' 4 and 11 give "-XX-" and a count of 1.
                        If utgangssystem(aktivt_tvingatfilter(96, tvingat), o, 1) Or utgangssystem(aktivt_tvingatfilter(96, tvingat), o, 2) Or utgangssystem(aktivt_tvingatfilter(96, tvingat), o, 3) Then
                            If utgangssystem(aktivt_tvingatfilter(96, tvingat), o, 1) And Mid(filtreradenkelrad_usystem(i), o, 1) = "1" Then
                                str = str & "X"
                            End If
                            If utgangssystem(aktivt_tvingatfilter(96, tvingat), o, 2) And Mid(filtreradenkelrad_usystem(i), o, 1) = "2" Then
                                str = str & "X"
                            End If
                            If utgangssystem(aktivt_tvingatfilter(96, tvingat), o, 3) And Mid(filtreradenkelrad_usystem(i), o, 1) = "3" Then
                                str = str & "X"
                            End If
                        End If
                    End If
                Next o

                str = str & "-"

                ' In False mode each separate pair of adjacent hits counts once. Example:
                ' "-XX--XX-" gives 2.
                antaltrippel = antaltrippel + StrCount(str, "-XX-")

                If antal_serie_1x2_uraddubbletter_utgangssystem(aktivt_tvingatfilter(96, tvingat), antaltrippel) = True Then
                    antal_kvar = antal_kvar + 1
                    filtreradenkelrad_usystem(antal_kvar) = filtreradenkelrad_usystem(i)
                End If
            Next i
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"

            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie dubbletter Urad "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(96, tvingat)

            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antal_kvar
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antal_kvar / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antal_kvar
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antal_kvar) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antal_kvar / antalet_kombinationer_grundram_fast)) / 100
            antalet_kombinationer_utgangsram = antal_kvar
            My.Application.DoEvents()
        Next tvingat
    End Sub

    ''' <summary>
    ''' Single-hit version: it counts hits that have a miss or a border on both sides.
    ''' </summary>
    Sub Kontrollera_singlar_serie_1x2_urad()
        Dim antal_kvar As Single = 0
        Dim str As String
        Dim antaltrippel As Byte
        Dim test As Byte

        For tvingat = 1 To antal_tvingat(95)

            antal_kvar = 0

            For i = 1 To antalet_kombinationer_utgangsram

                str = "-"
                antaltrippel = 0
                For o = 1 To spelobjekt
                    test = 0
                    If utgangssystem(aktivt_tvingatfilter(95, tvingat), o, 1) And Mid(filtreradenkelrad_usystem(i), o, 1) = "1" Then
                        str = str & "X"
                        test = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(95, tvingat), o, 2) And Mid(filtreradenkelrad_usystem(i), o, 1) = "2" Then
                        str = str & "X"
                        test = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(95, tvingat), o, 3) And Mid(filtreradenkelrad_usystem(i), o, 1) = "3" Then
                        str = str & "X"
                        test = 1
                    End If
                    ' There is always one character per position, so a hit next to another hit
                    ' belongs to a longer run and is not a single.
                    If test = 0 Then
                        str = str & "-"
                    End If
                Next o


                str = str & "-"
                ' Example: "-X--XX-X-" gives 2; the pair in the middle is skipped.
                antaltrippel = antaltrippel + StrCount(str, "-X-")
                If antal_serie_1x2_uradsinglar_utgangssystem(aktivt_tvingatfilter(95, tvingat), antaltrippel) = True Then
                    antal_kvar = antal_kvar + 1
                    filtreradenkelrad_usystem(antal_kvar) = filtreradenkelrad_usystem(i)
                End If
            Next i
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"

            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie singlar Urad "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(95, tvingat)

            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antal_kvar
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antal_kvar / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antal_kvar
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antal_kvar) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antal_kvar / antalet_kombinationer_grundram_fast)) / 100
            antalet_kombinationer_utgangsram = antal_kvar
            My.Application.DoEvents()
        Next tvingat
    End Sub
    ''' <summary>
    ''' Thirteen-run filter that tracks each sign separately, so a run means thirteen consecutive
    ''' hits all on the same sign. Three strings per row hold the lanes for signs 1, 2 and 3.
    ''' </summary>
    Sub Kontrollera_trettlingar_serie_1x2()
        Dim antal_kvar As Single = 0
        Dim str1 As String
        Dim str2 As String
        Dim str3 As String
        Dim antaltrippel As Byte
        Dim test As Byte


        For tvingat = 1 To antal_tvingat(94)

            antal_kvar = 0

            For i = 1 To antalet_kombinationer_utgangsram

                ' Each lane starts with its own left border.
                str1 = "-"
                str2 = "-"
                str3 = "-"
                antaltrippel = 0
                For o = 1 To spelobjekt
                    test = 0
                    If antal_serie_1x2_trettlingar_utgangssystem_typning(aktivt_tvingatfilter(94, tvingat)) = False Then
                        ' A hit writes its sign into its own lane and a dash into the other two,
                        ' so all three lanes stay the same length. A hit on 1 followed by a hit on
                        ' 2 therefore breaks the run in both lanes.
                        If utgangssystem(aktivt_tvingatfilter(94, tvingat), o, 1) And Mid(filtreradenkelrad_usystem(i), o, 1) = "1" Then
                            str1 = str1 & "1"
                            str2 = str2 & "-"
                            str3 = str3 & "-"
                            test = 1
                        End If
                        If utgangssystem(aktivt_tvingatfilter(94, tvingat), o, 2) And Mid(filtreradenkelrad_usystem(i), o, 1) = "2" Then
                            str1 = str1 & "-"
                            str2 = str2 & "2"
                            str3 = str3 & "-"
                            test = 1
                        End If
                        If utgangssystem(aktivt_tvingatfilter(94, tvingat), o, 3) And Mid(filtreradenkelrad_usystem(i), o, 1) = "3" Then
                            str1 = str1 & "-"
                            str2 = str2 & "-"
                            str3 = str3 & "3"
                            test = 1
                        End If
                        ' A miss writes a dash to every lane.
                        If test = 0 Then
                            str1 = str1 & "-"
                            str2 = str2 & "-"
                            str3 = str3 & "-"
                        End If
                    Else
                        ' True mode, per antal_serie_1x2_trettlingar_utgangssystem_typning,
                        ' appends nothing for misses or uncovered positions. A lane's run can then
                        ' span skipped positions, though a hit on another sign still writes a dash
                        ' and breaks it.
                        If utgangssystem(aktivt_tvingatfilter(94, tvingat), o, 1) Or utgangssystem(aktivt_tvingatfilter(94, tvingat), o, 2) Or utgangssystem(aktivt_tvingatfilter(94, tvingat), o, 3) Then
                            If utgangssystem(aktivt_tvingatfilter(94, tvingat), o, 1) And Mid(filtreradenkelrad_usystem(i), o, 1) = "1" Then
                                str1 = str1 & "1"
                                str2 = str2 & "-"
                                str3 = str3 & "-"
                            End If
                            If utgangssystem(aktivt_tvingatfilter(94, tvingat), o, 2) And Mid(filtreradenkelrad_usystem(i), o, 1) = "2" Then
                                str1 = str1 & "-"
                                str2 = str2 & "2"
                                str3 = str3 & "-"
                            End If
                            If utgangssystem(aktivt_tvingatfilter(94, tvingat), o, 3) And Mid(filtreradenkelrad_usystem(i), o, 1) = "3" Then
                                str1 = str1 & "-"
                                str2 = str2 & "-"
                                str3 = str3 & "3"
                            End If
                        End If
                    End If
                Next o


                ' Closing borders for all three lanes.
                str1 = str1 & "-"
                str2 = str2 & "-"
                str3 = str3 & "-"

                ' The lane counts are summed, so the allowed table is indexed by total
                ' thirteen-runs across all signs. Only runs of exactly thirteen match, so with
                ' spelobjekt at thirteen or less at most one lane can score.
                antaltrippel = antaltrippel + StrCount(str1, "-1111111111111-")
                antaltrippel = antaltrippel + StrCount(str2, "-2222222222222-")
                antaltrippel = antaltrippel + StrCount(str3, "-3333333333333-")
                If antal_serie_1x2_trettlingar_utgangssystem(aktivt_tvingatfilter(94, tvingat), antaltrippel) = True Then
                    antal_kvar = antal_kvar + 1
                    filtreradenkelrad_usystem(antal_kvar) = filtreradenkelrad_usystem(i)
                End If
            Next i
            ' The same progress and grid logging as the other checks follows, and the survivor
            ' count again becomes the row set for the next filter.
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"

            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie trettlingar 1X2 "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(94, tvingat)

            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antal_kvar
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antal_kvar / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antal_kvar
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antal_kvar) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antal_kvar / antalet_kombinationer_grundram_fast)) / 100
            antalet_kombinationer_utgangsram = antal_kvar
            My.Application.DoEvents()
        Next tvingat
    End Sub


End Class
