Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs every active filter in slot 122 of aktivt_tvingatfilter in turn over the surviving rows
    ''' in filtreradenkelrad_usystem. Each row becomes a dash-separated string of per-game sequence
    ''' symbols, the entered sequence types are matched against it with Like, and the number of
    ''' matches decides whether the row survives. Survivors are packed to the front of the array and
    ''' their count replaces antalet_kombinationer_utgangsram, so each filter sees only what earlier
    ''' filters kept.
    ''' </summary>
    Sub Kontrollera_antal_e_sekvenstyper()
        Dim u As Single
        Dim i As Single = 0
        Dim x As Single = 0
        Dim teckenrad_sekvens_system As String
        Dim TESX As String
        Dim k As Single = 0
        Dim sekvenstyper As Byte

        Dim Antal_icke_treff As Byte

        ' Filters apply one after another, and the row count used by the inner loop is the one
        ' left by the previous filter, because it is overwritten at the end of each pass.
        For i = 1 To antal_tvingat(122)
            k = 0
            ' k counts kept rows and doubles as the write position for compaction.
            For x = 1 To antalet_kombinationer_utgangsram
                teckenrad_sekvens_system = ""
                For y = 1 To spelobjekt

                    ' Reset for each game; counts how many of the three signs the filter's system
                    ' leaves out for game y.
                    Antal_icke_treff = 0

                    ' A sign adds its symbol only when the system includes it, the row plays that
                    ' sign at position y, and grundram also allows it; otherwise nothing is added
                    ' for that sign.
                    If utgangssystem(aktivt_tvingatfilter(122, i), y, 1) = True Then
                        If Mid(filtreradenkelrad_usystem(x), y, 1) = "1" And grundram(y, 1) = True Then
                            teckenrad_sekvens_system = teckenrad_sekvens_system & "-" & e_tecken_sekvenstyp_vansterram(aktivt_tvingatfilter(122, i), 1, y)
                        End If
                    Else
                        Antal_icke_treff = Antal_icke_treff + 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(122, i), y, 2) = True Then
                        If Mid(filtreradenkelrad_usystem(x), y, 1) = "2" And grundram(y, 2) = True Then
                            teckenrad_sekvens_system = teckenrad_sekvens_system & "-" & e_tecken_sekvenstyp_vansterram(aktivt_tvingatfilter(122, i), 2, y)
                        End If
                    Else
                        Antal_icke_treff = Antal_icke_treff + 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(122, i), y, 3) = True Then
                        If Mid(filtreradenkelrad_usystem(x), y, 1) = "3" And grundram(y, 3) = True Then
                            teckenrad_sekvens_system = teckenrad_sekvens_system & "-" & e_tecken_sekvenstyp_vansterram(aktivt_tvingatfilter(122, i), 3, y)
                        End If
                    Else
                        Antal_icke_treff = Antal_icke_treff + 1
                    End If

                    ' A game whose three signs are all outside the system adds "--", so it still
                    ' takes room in the string and a pattern cannot join the symbols on either
                    ' side of it. Example: symbols A and B for games 1 and 2, with game 3 left
                    ' out, give "-A-B---" after the closing dash.
                    If Antal_icke_treff = 3 Then
                        teckenrad_sekvens_system = teckenrad_sekvens_system & "--"
                    End If
                Next
                sekvenstyper = 0

                ' The closing dash gives every symbol, including the last, a dash on both sides.
                teckenrad_sekvens_system = teckenrad_sekvens_system & "-"
                My.Application.DoEvents()

                ' Counts how many of the entered sequence types occur anywhere in the row string;
                ' a type that occurs in several places still counts once.
                For u = 1 To antal_inmatade_sekvenstypoer(aktivt_tvingatfilter(122, i))

                    ' Wrapping the type in asterisks makes Like search for it as a substring;
                    ' characters such as ?, # and [ inside an entered type are still read as Like
                    ' wildcards.
                    TESX = "*" & e_esekvensetyp_inmatade(aktivt_tvingatfilter(122, i), u) & "*"
                    If teckenrad_sekvens_system Like TESX = True Then
                        sekvenstyper = sekvenstyper + 1

                    End If
                    My.Application.DoEvents()


                Next
                My.Application.DoEvents()

                ' The match count, not which types matched, indexes the filter's allowed values.
                ' For example, 2 matches out of 5 types looks up entry 2, and 0 matches looks up
                ' entry 0, so a filter can keep rows that hit no type. The count is a Byte and
                ' must stay within that array's bounds.
                If e_valda_sekvenstypsvarde_utgangsram(aktivt_tvingatfilter(122, i), sekvenstyper) = True Then
                    k = k + 1
                    ' Compaction in place works because k never exceeds x, so a write never lands
                    ' on a row not yet read. Example: of rows 1 to 4, keeping 2 and 4 moves row 2
                    ' to slot 1 and row 4 to slot 2; slots 3 and 4 keep stale text but fall
                    ' outside the new count.
                    filtreradenkelrad_usystem(k) = filtreradenkelrad_usystem(x)
                    My.Application.DoEvents()
                End If
            Next
            ' testade_utgangsrader is shared by all filter kinds, so the label tracks overall
            ' progress. Example: 3 of 8 filters gives Int(3750)/100 = 37.5 %.
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            ' antalfilter must stay equal to the grid's row count, since the new row is addressed
            ' as antalfilter - 1.
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Sekvenstyper "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(122, i)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = k
            ' Percentages are truncated, not rounded, to two decimals and are taken against the
            ' count before this filter. Example: 237 kept of 1000 gives Int(2370)/100 = 23.7, and
            ' column 5 gets 76.3.
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * k / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - k
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - k) / antalet_kombinationer_utgangsram) / 100
            ' Column 6 divides by the fixed grundram count rather than the previous step's count,
            ' so it shows the cumulative reduction.
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (k / antalet_kombinationer_grundram_fast)) / 100
            ' Must come after the grid cells, which still need the count from before this filter.
            antalet_kombinationer_utgangsram = k
            My.Application.DoEvents()

        Next
    End Sub

    ''' <summary>
    ''' Runs the filters in slot 121, which look for runs of exactly 13 strictly rising or strictly
    ''' falling steps. For each row, every game's played sign is mapped to a number from
    ''' stigande_utgangsram and consecutive games are compared. The number of qualifying runs,
    ''' passed to e_tecken_stigandeval, decides whether the row survives, and survivors are packed
    ''' and counted as in the sequence-type filter.
    ''' </summary>
    Sub Kontrollera_antal_stigande_trettlingar()
        Dim funnit As Single
        Dim i As Single = 0
        Dim x As Single = 0
        Dim k As Single = 0
        Dim slutstegnr As Integer
        Dim ulist(30) As Byte
        Dim y As Single
        Dim d As Byte

        For i = 1 To antal_tvingat(121)
            k = 0

            For x = 1 To antalet_kombinationer_utgangsram
                slutstegnr = 0
                ' ulist(y) gets the number for the sign the row plays at game y, provided the
                ' filter's system includes that sign; Val reads the stored text as a number, and
                ' the result must fit in a Byte.
                For y = 1 To spelobjekt
                    funnit = 0
                    If utgangssystem(aktivt_tvingatfilter(121, i), y, 1) = True And Mid(filtreradenkelrad_usystem(x), y, 1) = "1" Then
                        ulist(y) = Val(stigande_utgangsram(aktivt_tvingatfilter(121, i), 1, y))
                    End If

                    If utgangssystem(aktivt_tvingatfilter(121, i), y, 2) = True And Mid(filtreradenkelrad_usystem(x), y, 1) = "2" Then
                        ulist(y) = Val(stigande_utgangsram(aktivt_tvingatfilter(121, i), 2, y))
                    End If

                    If utgangssystem(aktivt_tvingatfilter(121, i), y, 3) = True And Mid(filtreradenkelrad_usystem(x), y, 1) = "3" Then
                        ulist(y) = Val(stigande_utgangsram(aktivt_tvingatfilter(121, i), 3, y))
                    End If
                Next

                ' stigande(..., 13) chooses the direction for the whole filter: True counts steps
                ' where the next value is larger, False where it is smaller, and equal values
                ' break a run either way.
                If stigande(aktivt_tvingatfilter(121, i), 13) = True Then
                    For d = 1 To spelobjekt - 1
                        If ulist(d) < ulist(d + 1) Then
                            slutstegnr = slutstegnr + 1
                        Else
                            ' A run counts only when it has exactly 13 steps at the moment it
                            ' breaks, so a longer run does not count. Example: values rising over
                            ' 14 steps and then falling give slutstegnr 14 at the break, so funnit
                            ' stays 0.
                            If slutstegnr = 13 Then funnit = funnit + 1
                            slutstegnr = 0
                        End If

                    Next
                Else
                    For d = 1 To spelobjekt - 1
                        If ulist(d) > ulist(d + 1) Then
                            slutstegnr = slutstegnr + 1
                        Else
                            If slutstegnr = 13 Then funnit = funnit + 1
                            slutstegnr = 0
                        End If
                    Next
                End If


                ' A run still going at the last game never reaches the Else branch, so it is
                ' checked once more here.
                If slutstegnr = 13 Then funnit = funnit + 1
                ' funnit, the number of qualifying runs, indexes the filter's allowed counts for
                ' length 13.
                If e_tecken_stigandeval(aktivt_tvingatfilter(121, i), 13, funnit) = True Then
                    k = k + 1
                    filtreradenkelrad_usystem(k) = filtreradenkelrad_usystem(x)

                End If
            Next
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            ' Column 0 names the direction, read from the same stigande flag that chose the
            ' counting loop.
            If stigande(aktivt_tvingatfilter(121, i), 13) = True Then DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Stigande treton steg "
            If stigande(aktivt_tvingatfilter(121, i), 13) = False Then DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Fallande treton steg "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(121, i)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = k
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * k / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - k
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - k) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (k / antalet_kombinationer_grundram_fast)) / 100
            antalet_kombinationer_utgangsram = k
            My.Application.DoEvents()

        Next
    End Sub

    ''' <summary>
    ''' Runs the filters in slot 120, the twelve-step variant of the run filter. Unlike the
    ''' thirteen-step version, games whose played sign is outside the system get a marker value that
    ''' breaks any run. A filter that finns_rad reports as False is skipped.
    ''' </summary>
    Sub Kontrollera_antal_stigande_tolvingar()
        Dim funnit As Single
        Dim i As Single = 0
        Dim x As Single = 0
        Dim k As Single = 0
        Dim slutstegnr As Integer
        Dim ulist(13) As Byte
        Dim y As Single
        Dim d As Byte

        For i = 1 To antal_tvingat(120)
            ' Continue For skips only this filter: it is neither run nor reported, and the progress
            ' count skips it too.
            If finns_rad(aktivt_tvingatfilter(120, i)) = False Then Continue For
            k = 0
            For x = 1 To antalet_kombinationer_utgangsram
                slutstegnr = 0
                For y = 1 To spelobjekt
                    funnit = 0
                    ' 250 marks a game with no value from the filter's system; a stored value of
                    ' 250 would be read the same way, so real values must differ from it.
                    ulist(y) = 250
                    If utgangssystem(aktivt_tvingatfilter(120, i), y, 1) = True And Mid(filtreradenkelrad_usystem(x), y, 1) = "1" Then
                        ulist(y) = Val(stigande_utgangsram(aktivt_tvingatfilter(120, i), 1, y))
                    End If

                    If utgangssystem(aktivt_tvingatfilter(120, i), y, 2) = True And Mid(filtreradenkelrad_usystem(x), y, 1) = "2" Then
                        ulist(y) = Val(stigande_utgangsram(aktivt_tvingatfilter(120, i), 2, y))

                    End If

                    If utgangssystem(aktivt_tvingatfilter(120, i), y, 3) = True And Mid(filtreradenkelrad_usystem(x), y, 1) = "3" Then
                        ulist(y) = Val(stigande_utgangsram(aktivt_tvingatfilter(120, i), 3, y))

                    End If
                Next

                ' Any comparison touching the marker closes the current run before the direction
                ' test, so a run never spans a game left out of the system.
                If stigande(aktivt_tvingatfilter(120, i), 12) = True Then
                    For d = 1 To spelobjekt - 1
                        If ulist(d) = 250 Or ulist(d + 1) = 250 Then
                            If slutstegnr = 12 Then funnit = funnit + 1
                            slutstegnr = 0
                        ElseIf ulist(d) < ulist(d + 1) Then
                            slutstegnr = slutstegnr + 1
                        Else
                            If slutstegnr = 12 Then funnit = funnit + 1
                            slutstegnr = 0
                        End If

                    Next
                Else
                    For d = 1 To spelobjekt - 1
                        If ulist(d) = 250 Or ulist(d + 1) = 250 Then
                            If slutstegnr = 12 Then funnit = funnit + 1
                            slutstegnr = 0
                        ElseIf ulist(d) > ulist(d + 1) Then
                            slutstegnr = slutstegnr + 1

                        Else
                            If slutstegnr = 12 Then funnit = funnit + 1
                            slutstegnr = 0
                        End If
                    Next
                End If



                If slutstegnr = 12 Then funnit = funnit + 1
                ' As with the longer runs, e_tecken_stigandeval gets the run count for length 12
                ' and decides whether the row is packed forward at k.
                If e_tecken_stigandeval(aktivt_tvingatfilter(120, i), 12, funnit) = True Then
                    k = k + 1
                    filtreradenkelrad_usystem(k) = filtreradenkelrad_usystem(x)

                End If
            Next
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            If stigande(aktivt_tvingatfilter(120, i), 12) = True Then DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Stigande tolv steg "
            If stigande(aktivt_tvingatfilter(120, i), 12) = False Then DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Fallande tolv steg "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(120, i)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = k
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * k / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - k
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - k) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (k / antalet_kombinationer_grundram_fast)) / 100
            ' The surviving count feeds every filter run after this one, since all these methods
            ' share antalet_kombinationer_utgangsram.
            antalet_kombinationer_utgangsram = k
            My.Application.DoEvents()
        Next
    End Sub

    ''' <summary>
    ''' Runs the filters in slot 119 for runs of exactly 11 steps, with the same marker handling and
    ''' the same skip on finns_rad as the twelve-step version.
    ''' </summary>
    Sub Kontrollera_antal_stigande_elvingar()

        Dim funnit As Single
        Dim i As Single = 0
        Dim x As Single = 0
        Dim k As Single = 0
        Dim slutstegnr As Integer
        Dim ulist(13) As Byte
        Dim y As Single
        Dim d As Byte

        For i = 1 To antal_tvingat(119)
            k = 0
            If finns_rad(aktivt_tvingatfilter(119, i)) = False Then Continue For
            For x = 1 To antalet_kombinationer_utgangsram
                slutstegnr = 0
                For y = 1 To spelobjekt
                    funnit = 0
                    ulist(y) = 250
                    If utgangssystem(aktivt_tvingatfilter(119, i), y, 1) = True And Mid(filtreradenkelrad_usystem(x), y, 1) = "1" Then
                        ulist(y) = Val(stigande_utgangsram(aktivt_tvingatfilter(119, i), 1, y))
                    End If

                    If utgangssystem(aktivt_tvingatfilter(119, i), y, 2) = True And Mid(filtreradenkelrad_usystem(x), y, 1) = "2" Then
                        ulist(y) = Val(stigande_utgangsram(aktivt_tvingatfilter(119, i), 2, y))

                    End If

                    If utgangssystem(aktivt_tvingatfilter(119, i), y, 3) = True And Mid(filtreradenkelrad_usystem(x), y, 1) = "3" Then
                        ulist(y) = Val(stigande_utgangsram(aktivt_tvingatfilter(119, i), 3, y))

                    End If
                Next

                If stigande(aktivt_tvingatfilter(119, i), 11) = True Then
                    For d = 1 To spelobjekt - 1
                        If ulist(d) = 250 Or ulist(d + 1) = 250 Then
                            ' Example: with 13 games, values 1 to 12 at games 1 to 12 and the
                            ' marker at game 13 give 11 rising steps, so the comparison that
                            ' reaches the marker adds one to funnit.
                            If slutstegnr = 11 Then funnit = funnit + 1
                            slutstegnr = 0
                        ElseIf ulist(d) < ulist(d + 1) Then
                            slutstegnr = slutstegnr + 1
                        Else
                            If slutstegnr = 11 Then funnit = funnit + 1
                            slutstegnr = 0
                        End If

                    Next
                Else
                    For d = 1 To spelobjekt - 1
                        If ulist(d) = 250 Or ulist(d + 1) = 250 Then
                            If slutstegnr = 11 Then funnit = funnit + 1
                            slutstegnr = 0
                        ElseIf ulist(d) > ulist(d + 1) Then
                            slutstegnr = slutstegnr + 1

                        Else
                            If slutstegnr = 11 Then funnit = funnit + 1
                            slutstegnr = 0
                        End If
                    Next
                End If

                If slutstegnr = 11 Then funnit = funnit + 1
                ' funnit indexes the allowed counts for length 11 to decide whether the row is
                ' kept.
                If e_tecken_stigandeval(aktivt_tvingatfilter(119, i), 11, funnit) = True Then
                    k = k + 1
                    filtreradenkelrad_usystem(k) = filtreradenkelrad_usystem(x)

                End If
            Next

            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            If stigande(aktivt_tvingatfilter(119, i), 11) = True Then DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Stigande elva steg "
            If stigande(aktivt_tvingatfilter(119, i), 11) = False Then DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Fallande elva steg "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(119, i)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = k
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * k / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - k
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - k) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (k / antalet_kombinationer_grundram_fast)) / 100
            antalet_kombinationer_utgangsram = k
            My.Application.DoEvents()

        Next
    End Sub

End Class
