Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies each active filter in slot 93 of aktivt_tvingatfilter, one after another, to the
    ''' rows in filtreradenkelrad_usystem. For each row it counts the outcome runs of exactly twelve
    ''' that the filter marks. The row is kept when the filter's table allows that count, and kept
    ''' rows are compacted to the front of the array. The shrunken count becomes
    ''' antalet_kombinationer_utgangsram, so each later filter and each later Kontrollera method
    ''' sees only survivors. Each keep decision depends only on the row and the filter, so the final
    ''' set does not depend on call order, but the per-filter grid figures do.
    ''' </summary>
    Sub Kontrollera_tolvingar_serie_1x2()
        Dim tempantal As Single

        tempantal = 0
        Dim tempstring, tempstring1, tempstring2 As String
        Dim tempbyte, temp_hittad As Byte
        Dim loop1, loop3 As Integer
        Dim loop2 As Single
        ' Runs zero times when antal_tvingat(93) is 0, which leaves the rows, the counters and the
        ' grid untouched.
        For loop1 = 1 To antal_tvingat(93)
            ' tempantal is both the kept count and the write index for this filter, so it must
            ' restart at 0 for every filter.
            tempantal = 0
            ' The bound is read once when the loop starts, so the count left by the previous
            ' filter limits this pass. Slots past it hold leftovers from earlier passes and are
            ' never read.
            For loop2 = 1 To antalet_kombinationer_utgangsram
                ' Each row builds three strings, one per outcome character "1", "2" and "3". Each
                ' string starts with a dash so that a run beginning at the first position is still
                ' bounded on the left.
                tempstring = "-"
                tempstring1 = "-"
                tempstring2 = "-"
                tempbyte = 0
                ' Positions run from 1 to spelobjekt, and Mid is 1-based. If a row is shorter than
                ' spelobjekt, Mid returns an empty string there, no test matches, and the position
                ' becomes a dash in all three strings.
                For loop3 = 1 To spelobjekt
                    temp_hittad = 0
                    ' A position marks an outcome only when the filter's utgangssystem entry for
                    ' this position and outcome is set and the row has that outcome there. The row
                    ' holds one character per position, so at most one of the three tests can
                    ' match, and every position adds exactly one character to each string.
                    If utgangssystem(aktivt_tvingatfilter(93, loop1), loop3, 1) And Mid(filtreradenkelrad_usystem(loop2), loop3, 1) = "1" Then
                        tempstring = tempstring & "1"
                        tempstring1 = tempstring1 & "-"
                        tempstring2 = tempstring2 & "-"
                        temp_hittad = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(93, loop1), loop3, 2) And Mid(filtreradenkelrad_usystem(loop2), loop3, 1) = "2" Then
                        tempstring = tempstring & "-"
                        tempstring1 = tempstring1 & "2"
                        tempstring2 = tempstring2 & "-"
                        temp_hittad = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(93, loop1), loop3, 3) And Mid(filtreradenkelrad_usystem(loop2), loop3, 1) = "3" Then
                        tempstring = tempstring & "-"
                        tempstring1 = tempstring1 & "-"
                        tempstring2 = tempstring2 & "3"
                        temp_hittad = 1
                    End If
                    ' With no match, all three strings still get a dash. This keeps every string
                    ' at length spelobjekt + 2 and breaks any run at this position.
                    If temp_hittad = 0 Then
                        tempstring = tempstring & "-"
                        tempstring1 = tempstring1 & "-"
                        tempstring2 = tempstring2 & "-"
                    End If
                Next
                ' The closing dash bounds a run that ends at the last position. Example with
                ' spelobjekt 13: a row matching outcome 1 at positions 2 to 13 gives
                ' "--111111111111-", which contains the twelve-run pattern once. Matching at all
                ' 13 positions gives a thirteen-run, and the pattern cannot fit because a 1
                ' follows the twelfth 1 where a dash is needed.
                tempstring = tempstring & "-"
                tempstring1 = tempstring1 & "-"
                tempstring2 = tempstring2 & "-"
                'TOLVING 1X2
                tempbyte = tempbyte + XAPI2000.StrCount(tempstring, "-111111111111-")
                tempbyte = tempbyte + XAPI2000.StrCount(tempstring1, "-222222222222-")
                tempbyte = tempbyte + XAPI2000.StrCount(tempstring2, "-333333333333-")
                ' The table is indexed by filter and by the run total, so it needs an entry for
                ' every value tempbyte can reach. True means a row with this many twelve-runs is
                ' kept.
                If antal_serie_1x2_tolvingar_utgangssystem(aktivt_tvingatfilter(93, loop1), tempbyte) = True Then
                    tempantal = tempantal + 1
                    ' Kept rows are compacted in place. tempantal never exceeds loop2, so each
                    ' write goes to a slot already read or to the current one, and no unread row
                    ' is overwritten. Example: of rows 1 to 5, keeping rows 2 and 4 puts row 2
                    ' into slot 1 and row 4 into slot 2, giving a new count of 2.
                    filtreradenkelrad_usystem(tempantal) = filtreradenkelrad_usystem(loop2)
                End If
            Next

            ' Counts filters, not rows, across all Kontrollera methods, and it only drives the
            ' progress figure.
            testade_utgangsrader = testade_utgangsrader + 1

            ' Int(10000 * x) / 100 truncates to two decimals. For example, 7 of 9 filters gives
            ' 7777.7…, truncated to 7777 and shown as 77.77 %.
            Label6.Text = "Testade  " + CStr(Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100) + " %"

            ' Adds a blank row, then addresses it as antalfilter - 1, so antalfilter must equal
            ' the grid's row count before this call. If rows were added or removed elsewhere, the
            ' values land in the wrong row.
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows.Item(antalfilter - 1).Cells(0).Value = "U-Serie tolvingar 1X2 "
            DataGridView2.Rows.Item(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(93, loop1)
            DataGridView2.Rows.Item(antalfilter - 1).Cells(2).Value = tempantal
            ' Percentages use the row count this filter started with, which is still in
            ' antalet_kombinationer_utgangsram because it is only replaced below. Example: 5000
            ' rows in and 1234 kept gives 24.68 kept and 75.32 removed, each truncated to two
            ' decimals.
            DataGridView2.Rows.Item(antalfilter - 1).Cells(3).Value = Int((CSng(10000 * tempantal) / antalet_kombinationer_utgangsram)) / 100
            DataGridView2.Rows.Item(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - tempantal
            DataGridView2.Rows.Item(antalfilter - 1).Cells(5).Value = Int((CSng(10000 * (antalet_kombinationer_utgangsram - tempantal)) / antalet_kombinationer_utgangsram)) / 100
            ' Column 6 measures kept rows against antalet_kombinationer_grundram_fast, which this
            ' code never changes. It therefore shows the share surviving all filters so far, not
            ' this filter's own rate.
            DataGridView2.Rows.Item(antalfilter - 1).Cells(6).Value = Int((CSng(10000 * (tempantal / antalet_kombinationer_grundram_fast)))) / 100

            ' Must come after the grid figures, which need the old count. From here on, the first
            ' tempantal slots of the array are the live rows.
            antalet_kombinationer_utgangsram = tempantal
            ' Lets the form repaint the label and grid between filters. Events handled here run
            ' mid-pass, so they must not change the shared counts or the row array.
            My.Application.DoEvents()
        Next
    End Sub
    ''' <summary>
    ''' Same pass as the twelve-run check, for slot 92 and runs of exactly eleven, with one
    ''' difference. When antal_serie_1x2_elvingar_utgangssystem_typning is True for the filter, the
    ''' strings are built in the alternate way below.
    ''' </summary>
    Sub Kontrollera_elvingar_serie_1x2()
        Dim tempantal As Single

        tempantal = 0
        Dim tempstring, tempstring1, tempstring2 As String
        Dim tempbyte, temp_hittad As Byte
        Dim loop1, loop3 As Integer
        Dim loop2 As Single
        For loop1 = 1 To antal_tvingat(92)
            tempantal = 0
            For loop2 = 1 To antalet_kombinationer_utgangsram
                tempstring = "-"
                tempstring1 = "-"
                tempstring2 = "-"
                tempbyte = 0
                For loop3 = 1 To spelobjekt
                    temp_hittad = 0
                    ' The flag depends only on the filter, so every position of every row under
                    ' this filter takes the same branch.
                    If antal_serie_1x2_elvingar_utgangssystem_typning(aktivt_tvingatfilter(92, loop1)) = False Then
                        If utgangssystem(aktivt_tvingatfilter(92, loop1), loop3, 1) And Mid(filtreradenkelrad_usystem(loop2), loop3, 1) = "1" Then
                            tempstring = tempstring & "1"
                            tempstring1 = tempstring1 & "-"
                            tempstring2 = tempstring2 & "-"
                            temp_hittad = 1
                        End If
                        If utgangssystem(aktivt_tvingatfilter(92, loop1), loop3, 2) And Mid(filtreradenkelrad_usystem(loop2), loop3, 1) = "2" Then
                            tempstring = tempstring & "-"
                            tempstring1 = tempstring1 & "2"
                            tempstring2 = tempstring2 & "-"
                            temp_hittad = 1
                        End If
                        If utgangssystem(aktivt_tvingatfilter(92, loop1), loop3, 3) And Mid(filtreradenkelrad_usystem(loop2), loop3, 1) = "3" Then
                            tempstring = tempstring & "-"
                            tempstring1 = tempstring1 & "-"
                            tempstring2 = tempstring2 & "3"
                            temp_hittad = 1
                        End If
                        If temp_hittad = 0 Then
                            tempstring = tempstring & "-"
                            tempstring1 = tempstring1 & "-"
                            tempstring2 = tempstring2 & "-"
                        End If
                    Else
                        ' In this branch only a position where the row matches an outcome the
                        ' filter marks adds a character; unmarked positions and
                        ' marked-but-unmatched ones add nothing, so they do not break a run.
                        ' Example: the filter marks only outcome 1, at positions 1 to 12, and the
                        ' row has 1 everywhere except a 2 at position 6. The string becomes a
                        ' dash, eleven 1s and a dash, counting one eleven-run, where the other
                        ' branch would give runs of five and six.
                        If utgangssystem(aktivt_tvingatfilter(92, loop1), loop3, 1) Or utgangssystem(aktivt_tvingatfilter(92, loop1), loop3, 2) Or utgangssystem(aktivt_tvingatfilter(92, loop1), loop3, 3) Then
                            If utgangssystem(aktivt_tvingatfilter(92, loop1), loop3, 1) And Mid(filtreradenkelrad_usystem(loop2), loop3, 1) = "1" Then
                                tempstring = tempstring & "1"
                                tempstring1 = tempstring1 & "-"
                                tempstring2 = tempstring2 & "-"
                            End If
                            If utgangssystem(aktivt_tvingatfilter(92, loop1), loop3, 2) And Mid(filtreradenkelrad_usystem(loop2), loop3, 1) = "2" Then
                                tempstring = tempstring & "-"
                                tempstring1 = tempstring1 & "2"
                                tempstring2 = tempstring2 & "-"
                            End If
                            If utgangssystem(aktivt_tvingatfilter(92, loop1), loop3, 3) And Mid(filtreradenkelrad_usystem(loop2), loop3, 1) = "3" Then
                                tempstring = tempstring & "-"
                                tempstring1 = tempstring1 & "-"
                                tempstring2 = tempstring2 & "3"
                            End If
                        End If
                    End If
                Next
                ' In the alternate branch the strings can be shorter than spelobjekt + 2, but all
                ' three always have the same length.
                tempstring = tempstring & "-"
                tempstring1 = tempstring1 & "-"
                tempstring2 = tempstring2 & "-"
                'ELVING 1X2
                tempbyte = tempbyte + XAPI2000.StrCount(tempstring, "-11111111111-")
                tempbyte = tempbyte + XAPI2000.StrCount(tempstring1, "-22222222222-")
                tempbyte = tempbyte + XAPI2000.StrCount(tempstring2, "-33333333333-")
                ' Same keep rule and in-place compaction as the twelve-run check, using the
                ' eleven-run table for this filter.
                If antal_serie_1x2_elvingar_utgangssystem(aktivt_tvingatfilter(92, loop1), tempbyte) = True Then
                    tempantal = tempantal + 1
                    filtreradenkelrad_usystem(tempantal) = filtreradenkelrad_usystem(loop2)
                End If
            Next

            testade_utgangsrader = testade_utgangsrader + 1

            Label6.Text = "Testade  " + CStr(Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100) + " %"

            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            ' The first cell names the filter kind; the other figures follow the same rules as in
            ' the twelve-run check.
            DataGridView2.Rows.Item(antalfilter - 1).Cells(0).Value = "U-Serie elvingar 1X2 "
            DataGridView2.Rows.Item(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(92, loop1)
            DataGridView2.Rows.Item(antalfilter - 1).Cells(2).Value = tempantal
            DataGridView2.Rows.Item(antalfilter - 1).Cells(3).Value = Int((CSng(10000 * tempantal) / antalet_kombinationer_utgangsram)) / 100
            DataGridView2.Rows.Item(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - tempantal
            DataGridView2.Rows.Item(antalfilter - 1).Cells(5).Value = Int((CSng(10000 * (antalet_kombinationer_utgangsram - tempantal)) / antalet_kombinationer_utgangsram)) / 100
            DataGridView2.Rows.Item(antalfilter - 1).Cells(6).Value = Int((CSng(10000 * (tempantal / antalet_kombinationer_grundram_fast)))) / 100

            ' Survivors of this filter become the input for the next filter in slot 92 and for any
            ' check run afterwards.
            antalet_kombinationer_utgangsram = tempantal
            My.Application.DoEvents()
        Next
    End Sub
    ''' <summary>
    ''' Same pass as the twelve-run check, for the filters in slot 91, counting runs of exactly ten
    ''' with no alternate string building.
    ''' </summary>
    Sub Kontrollera_tiolingar_serie_1x2()
        Dim tempantal As Single

        tempantal = 0
        Dim tempstring, tempstring1, tempstring2 As String
        Dim tempbyte, temp_hittad As Byte
        Dim loop1, loop3 As Integer
        Dim loop2 As Single
        For loop1 = 1 To antal_tvingat(91)
            tempantal = 0
            For loop2 = 1 To antalet_kombinationer_utgangsram
                tempstring = "-"
                tempstring1 = "-"
                tempstring2 = "-"
                tempbyte = 0
                For loop3 = 1 To spelobjekt
                    temp_hittad = 0
                    ' Each position adds one character to all three strings. Runs are therefore
                    ' measured over consecutive positions, and any unmatched position ends a run.
                    If utgangssystem(aktivt_tvingatfilter(91, loop1), loop3, 1) And Mid(filtreradenkelrad_usystem(loop2), loop3, 1) = "1" Then
                        tempstring = tempstring & "1"
                        tempstring1 = tempstring1 & "-"
                        tempstring2 = tempstring2 & "-"
                        temp_hittad = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(91, loop1), loop3, 2) And Mid(filtreradenkelrad_usystem(loop2), loop3, 1) = "2" Then
                        tempstring = tempstring & "-"
                        tempstring1 = tempstring1 & "2"
                        tempstring2 = tempstring2 & "-"
                        temp_hittad = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(91, loop1), loop3, 3) And Mid(filtreradenkelrad_usystem(loop2), loop3, 1) = "3" Then
                        tempstring = tempstring & "-"
                        tempstring1 = tempstring1 & "-"
                        tempstring2 = tempstring2 & "3"
                        temp_hittad = 1
                    End If
                    If temp_hittad = 0 Then
                        tempstring = tempstring & "-"
                        tempstring1 = tempstring1 & "-"
                        tempstring2 = tempstring2 & "-"
                    End If
                Next
                tempstring = tempstring & "-"
                tempstring1 = tempstring1 & "-"
                tempstring2 = tempstring2 & "-"
                'TIOLING 1X2
                tempbyte = tempbyte + XAPI2000.StrCount(tempstring, "-1111111111-")
                tempbyte = tempbyte + XAPI2000.StrCount(tempstring1, "-2222222222-")
                tempbyte = tempbyte + XAPI2000.StrCount(tempstring2, "-3333333333-")
                ' A total of 0 is also looked up, so the table decides whether rows with no
                ' ten-run are kept.
                If antal_serie_1x2_tiolingar_utgangssystem(aktivt_tvingatfilter(91, loop1), tempbyte) = True Then
                    tempantal = tempantal + 1
                    filtreradenkelrad_usystem(tempantal) = filtreradenkelrad_usystem(loop2)
                End If
            Next

            testade_utgangsrader = testade_utgangsrader + 1

            ' Progress refreshes once per filter, not per row, so a long pass over many rows shows
            ' no change until it ends.
            Label6.Text = "Testade  " + CStr(Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100) + " %"

            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows.Item(antalfilter - 1).Cells(0).Value = "U-Serie tiolingar 1X2 "
            DataGridView2.Rows.Item(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(91, loop1)
            DataGridView2.Rows.Item(antalfilter - 1).Cells(2).Value = tempantal
            DataGridView2.Rows.Item(antalfilter - 1).Cells(3).Value = Int((CSng(10000 * tempantal) / antalet_kombinationer_utgangsram)) / 100
            DataGridView2.Rows.Item(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - tempantal
            DataGridView2.Rows.Item(antalfilter - 1).Cells(5).Value = Int((CSng(10000 * (antalet_kombinationer_utgangsram - tempantal)) / antalet_kombinationer_utgangsram)) / 100
            DataGridView2.Rows.Item(antalfilter - 1).Cells(6).Value = Int((CSng(10000 * (tempantal / antalet_kombinationer_grundram_fast)))) / 100

            ' If no row survives, the count becomes 0, and every later filter skips its row loop
            ' and reports 0 kept.
            antalet_kombinationer_utgangsram = tempantal
            My.Application.DoEvents()
        Next
    End Sub
    ''' <summary>
    ''' Same pass for slot 90, counting runs of exactly nine in the same way as the ten-run check.
    ''' </summary>
    Sub Kontrollera_niolingar_serie_1x2()
        Dim tempantal As Single

        tempantal = 0
        Dim tempstring, tempstring1, tempstring2 As String
        Dim tempbyte, temp_hittad As Byte
        Dim loop1, loop3 As Integer
        Dim loop2 As Single
        For loop1 = 1 To antal_tvingat(90)
            tempantal = 0
            ' Every row's strings are rebuilt from scratch for each filter. The cost of one filter
            ' grows with rows times spelobjekt, and the total grows with the number of filters in
            ' slot 90.
            For loop2 = 1 To antalet_kombinationer_utgangsram
                tempstring = "-"
                tempstring1 = "-"
                tempstring2 = "-"
                tempbyte = 0
                For loop3 = 1 To spelobjekt
                    temp_hittad = 0
                    If utgangssystem(aktivt_tvingatfilter(90, loop1), loop3, 1) And Mid(filtreradenkelrad_usystem(loop2), loop3, 1) = "1" Then
                        tempstring = tempstring & "1"
                        tempstring1 = tempstring1 & "-"
                        tempstring2 = tempstring2 & "-"
                        temp_hittad = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(90, loop1), loop3, 2) And Mid(filtreradenkelrad_usystem(loop2), loop3, 1) = "2" Then
                        tempstring = tempstring & "-"
                        tempstring1 = tempstring1 & "2"
                        tempstring2 = tempstring2 & "-"
                        temp_hittad = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(90, loop1), loop3, 3) And Mid(filtreradenkelrad_usystem(loop2), loop3, 1) = "3" Then
                        tempstring = tempstring & "-"
                        tempstring1 = tempstring1 & "-"
                        tempstring2 = tempstring2 & "3"
                        temp_hittad = 1
                    End If
                    If temp_hittad = 0 Then
                        tempstring = tempstring & "-"
                        tempstring1 = tempstring1 & "-"
                        tempstring2 = tempstring2 & "-"
                    End If
                Next
                tempstring = tempstring & "-"
                tempstring1 = tempstring1 & "-"
                tempstring2 = tempstring2 & "-"
                'NIOLING 1X2
                tempbyte = tempbyte + XAPI2000.StrCount(tempstring, "-111111111-")
                tempbyte = tempbyte + XAPI2000.StrCount(tempstring1, "-222222222-")
                tempbyte = tempbyte + XAPI2000.StrCount(tempstring2, "-333333333-")
                ' A row is kept only on True. A False entry drops the row simply by not copying it
                ' forward.
                If antal_serie_1x2_niolingar_utgangssystem(aktivt_tvingatfilter(90, loop1), tempbyte) = True Then
                    tempantal = tempantal + 1
                    filtreradenkelrad_usystem(tempantal) = filtreradenkelrad_usystem(loop2)
                End If
            Next

            testade_utgangsrader = testade_utgangsrader + 1

            Label6.Text = "Testade  " + CStr(Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100) + " %"

            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows.Item(antalfilter - 1).Cells(0).Value = "U-Serie niolingar 1X2 "
            ' Column 1 holds the filter number taken from aktivt_tvingatfilter, not its position
            ' loop1 in the list.
            DataGridView2.Rows.Item(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(90, loop1)
            DataGridView2.Rows.Item(antalfilter - 1).Cells(2).Value = tempantal
            DataGridView2.Rows.Item(antalfilter - 1).Cells(3).Value = Int((CSng(10000 * tempantal) / antalet_kombinationer_utgangsram)) / 100
            DataGridView2.Rows.Item(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - tempantal
            DataGridView2.Rows.Item(antalfilter - 1).Cells(5).Value = Int((CSng(10000 * (antalet_kombinationer_utgangsram - tempantal)) / antalet_kombinationer_utgangsram)) / 100
            DataGridView2.Rows.Item(antalfilter - 1).Cells(6).Value = Int((CSng(10000 * (tempantal / antalet_kombinationer_grundram_fast)))) / 100

            antalet_kombinationer_utgangsram = tempantal
            My.Application.DoEvents()
        Next
    End Sub
    ''' <summary>
    ''' Same pass for slot 89, counting runs of exactly eight. Like the eleven-run check, it
    ''' switches to the alternate string building when
    ''' antal_serie_1x2_attlingar_utgangssystem_typning is True for the filter.
    ''' </summary>
    Sub Kontrollera_attlingar_serie_1x2()
        Dim tempantal As Single

        tempantal = 0
        Dim tempstring, tempstring1, tempstring2 As String
        Dim tempbyte, temp_hittad As Byte
        Dim loop1, loop3 As Integer
        Dim loop2 As Single
        For loop1 = 1 To antal_tvingat(89)
            tempantal = 0
            For loop2 = 1 To antalet_kombinationer_utgangsram
                tempstring = "-"
                tempstring1 = "-"
                tempstring2 = "-"
                tempbyte = 0
                For loop3 = 1 To spelobjekt
                    temp_hittad = 0
                    ' When the flag is False, every position adds one character and an unmatched
                    ' position ends a run.
                    If antal_serie_1x2_attlingar_utgangssystem_typning(aktivt_tvingatfilter(89, loop1)) = False Then
                        If utgangssystem(aktivt_tvingatfilter(89, loop1), loop3, 1) And Mid(filtreradenkelrad_usystem(loop2), loop3, 1) = "1" Then
                            tempstring = tempstring & "1"
                            tempstring1 = tempstring1 & "-"
                            tempstring2 = tempstring2 & "-"
                            temp_hittad = 1
                        End If
                        If utgangssystem(aktivt_tvingatfilter(89, loop1), loop3, 2) And Mid(filtreradenkelrad_usystem(loop2), loop3, 1) = "2" Then
                            tempstring = tempstring & "-"
                            tempstring1 = tempstring1 & "2"
                            tempstring2 = tempstring2 & "-"
                            temp_hittad = 1
                        End If
                        If utgangssystem(aktivt_tvingatfilter(89, loop1), loop3, 3) And Mid(filtreradenkelrad_usystem(loop2), loop3, 1) = "3" Then
                            tempstring = tempstring & "-"
                            tempstring1 = tempstring1 & "-"
                            tempstring2 = tempstring2 & "3"
                            temp_hittad = 1
                        End If
                        If temp_hittad = 0 Then
                            tempstring = tempstring & "-"
                            tempstring1 = tempstring1 & "-"
                            tempstring2 = tempstring2 & "-"
                        End If
                    Else
                        ' Only matches on marked outcomes add characters, so the strings hold just
                        ' the matched positions in order. Example: the filter marks only outcome
                        ' 3, only at positions 1 to 9, and the row has 1 at position 4. The third
                        ' string gets eight 3s in a row, which counts as one eight-run.
                        If utgangssystem(aktivt_tvingatfilter(89, loop1), loop3, 1) Or utgangssystem(aktivt_tvingatfilter(89, loop1), loop3, 2) Or utgangssystem(aktivt_tvingatfilter(89, loop1), loop3, 3) Then
                            If utgangssystem(aktivt_tvingatfilter(89, loop1), loop3, 1) And Mid(filtreradenkelrad_usystem(loop2), loop3, 1) = "1" Then
                                tempstring = tempstring & "1"
                                tempstring1 = tempstring1 & "-"
                                tempstring2 = tempstring2 & "-"
                            End If
                            If utgangssystem(aktivt_tvingatfilter(89, loop1), loop3, 2) And Mid(filtreradenkelrad_usystem(loop2), loop3, 1) = "2" Then
                                tempstring = tempstring & "-"
                                tempstring1 = tempstring1 & "2"
                                tempstring2 = tempstring2 & "-"
                            End If
                            If utgangssystem(aktivt_tvingatfilter(89, loop1), loop3, 3) And Mid(filtreradenkelrad_usystem(loop2), loop3, 1) = "3" Then
                                tempstring = tempstring & "-"
                                tempstring1 = tempstring1 & "-"
                                tempstring2 = tempstring2 & "3"
                            End If
                        End If
                    End If
                Next
                tempstring = tempstring & "-"
                tempstring1 = tempstring1 & "-"
                tempstring2 = tempstring2 & "-"
                'ATTLING 1X2
                tempbyte = tempbyte + XAPI2000.StrCount(tempstring, "-11111111-")
                tempbyte = tempbyte + XAPI2000.StrCount(tempstring1, "-22222222-")
                tempbyte = tempbyte + XAPI2000.StrCount(tempstring2, "-33333333-")
                ' Same keep rule and compaction, with the attlingar table indexed by this filter
                ' and the eight-run total.
                If antal_serie_1x2_attlingar_utgangssystem(aktivt_tvingatfilter(89, loop1), tempbyte) = True Then
                    tempantal = tempantal + 1
                    filtreradenkelrad_usystem(tempantal) = filtreradenkelrad_usystem(loop2)
                End If
            Next

            testade_utgangsrader = testade_utgangsrader + 1

            Label6.Text = "Testade  " + CStr(Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100) + " %"

            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows.Item(antalfilter - 1).Cells(0).Value = "U-Serie åttlingar 1X2 "
            DataGridView2.Rows.Item(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(89, loop1)
            DataGridView2.Rows.Item(antalfilter - 1).Cells(2).Value = tempantal
            DataGridView2.Rows.Item(antalfilter - 1).Cells(3).Value = Int((CSng(10000 * tempantal) / antalet_kombinationer_utgangsram)) / 100
            DataGridView2.Rows.Item(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - tempantal
            DataGridView2.Rows.Item(antalfilter - 1).Cells(5).Value = Int((CSng(10000 * (antalet_kombinationer_utgangsram - tempantal)) / antalet_kombinationer_utgangsram)) / 100
            ' Last figure for this filter; after it the row count drops to the survivors.
            DataGridView2.Rows.Item(antalfilter - 1).Cells(6).Value = Int((CSng(10000 * (tempantal / antalet_kombinationer_grundram_fast)))) / 100

            ' After the last filter here, antalet_kombinationer_utgangsram and the front of
            ' filtreradenkelrad_usystem hold the rows that survived every filter checked so far.
            antalet_kombinationer_utgangsram = tempantal
            My.Application.DoEvents()
        Next
    End Sub
End Class
