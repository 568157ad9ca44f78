Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies each forced point-sum filter in turn and keeps only the rows whose summed points
    ''' have an allowed parity and lie within that filter's min..max. The surviving rows replace the
    ''' front of filtreradenkelrad_usystem, and the count goes back into
    ''' antalet_kombinationer_utgangsram, so the next filter sees only survivors.
    ''' </summary>
    Sub Kontrollera_antal_poangsumma()

        Dim sg_index As Single
        ' Counts rows kept, not removed; it is also the write slot for compacting the array in
        ' place.
        Dim antaleliminerade As Single = 0
        Dim j As Integer
        Dim poang_sum As Single

        ' Entry j of row 17 in aktivt_tvingatfilter names which filter's tables (utgangssystem,
        ' poangsumma_utgangsram, limits) are used in this pass.
        For j = 1 To antal_tvingat(17)

            antaleliminerade = 0

            For sg_index = 1 To antalet_kombinationer_utgangsram

                poang_sum = 0

                ' A row is a string with one character "1", "2" or "3" per position; a position
                ' adds points only when the filter's utgangssystem allows the sign the row has
                ' there. Example: row "132" adds the points for sign 1 at position 1, sign 3 at
                ' position 2 and sign 2 at position 3, but only where each is allowed.
                For i = 1 To spelobjekt

                    If utgangssystem(aktivt_tvingatfilter(17, j), i, 1) And Mid(filtreradenkelrad_usystem(sg_index), i, 1) = "1" Then
                        poang_sum = poang_sum + poangsumma_utgangsram(aktivt_tvingatfilter(17, j), 1, i)
                    End If
                    If utgangssystem(aktivt_tvingatfilter(17, j), i, 2) And Mid(filtreradenkelrad_usystem(sg_index), i, 1) = "2" Then
                        poang_sum = poang_sum + poangsumma_utgangsram(aktivt_tvingatfilter(17, j), 2, i)
                    End If
                    If utgangssystem(aktivt_tvingatfilter(17, j), i, 3) And Mid(filtreradenkelrad_usystem(sg_index), i, 1) = "3" Then
                        poang_sum = poang_sum + poangsumma_utgangsram(aktivt_tvingatfilter(17, j), 3, i)
                    End If

                Next i


                ' Even and odd are tested separately, so a row is kept only if its parity flag is
                ' set; with neither flag set every row is dropped. A row can match only one
                ' branch, so it is never copied twice. Example: sum 7 gives Mod 2 = 1, so it is
                ' kept only if ojamna_poang is set and min <= 7 <= max.
                If jamna_poang(aktivt_tvingatfilter(17, j)) = True And poang_sum Mod 2 = 0 Then
                    If min_poangsumma_utgangsram(aktivt_tvingatfilter(17, j)) <= poang_sum And max_poangsumma_utgangsram(aktivt_tvingatfilter(17, j)) >= poang_sum Then
                        antaleliminerade = antaleliminerade + 1
                        ' The write index never passes sg_index, so only slots already read are
                        ' overwritten and the in-place compaction is sound.
                        filtreradenkelrad_usystem(antaleliminerade) = filtreradenkelrad_usystem(sg_index)
                    End If
                End If

                If ojamna_poang(aktivt_tvingatfilter(17, j)) = True And poang_sum Mod 2 = 1 Then
                    If min_poangsumma_utgangsram(aktivt_tvingatfilter(17, j)) <= poang_sum And max_poangsumma_utgangsram(aktivt_tvingatfilter(17, j)) >= poang_sum Then
                        antaleliminerade = antaleliminerade + 1
                        filtreradenkelrad_usystem(antaleliminerade) = filtreradenkelrad_usystem(sg_index)
                    End If
                End If

            Next

            testade_utgangsrader = testade_utgangsrader + 1

            ' Percent truncated to two decimals. Example: 3 of 8 filters gives 10000 * 3 / 8 =
            ' 3750, and Int(3750) / 100 = 37.5.
            Me.Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"

            Me.DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            ' The columns are, in order: filter kind, filter number, rows kept, percent kept of
            ' this pass's input, rows removed, percent removed, and percent kept of
            ' antalet_kombinationer_grundram_fast. Example: 37 kept of 120 gives Int(3083.33) /
            ' 100 = 30.83 and 83 removed.
            Me.DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Poängsumma "
            Me.DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(17, j)
            Me.DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antaleliminerade
            Me.DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antaleliminerade / antalet_kombinationer_utgangsram) / 100
            Me.DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antaleliminerade
            Me.DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antaleliminerade) / antalet_kombinationer_utgangsram) / 100
            Me.DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antaleliminerade / antalet_kombinationer_grundram_fast)) / 100

            ' Must come after the grid cells, which still need the pre-filter count as their
            ' denominator.
            antalet_kombinationer_utgangsram = antaleliminerade


            ' Lets the form repaint and handle input between filters during a long run.
            My.Application.DoEvents()
        Next
        Exit Sub

    End Sub


    ''' <summary>
    ''' Applies each forced difference filter. For every row it compares two counts over the
    ''' positions and keeps the row if the diff_diff table allows the offset difference. Any runtime
    ''' error jumps to Label1, which resumes at the next statement, so a failing row or cell does
    ''' not end the run.
    ''' </summary>
    Sub Kontrollera_antal_diffar()

        On Error GoTo Label1

        Dim sg_index_grundram As Integer
        Dim j As Integer

        Dim antaldiff As Integer
        Dim antalratt_utgang As Integer
        Dim antalrad_utgang As Integer
        Dim antaleliminerade As Single


        For j = 1 To antal_tvingat(16)

            antaleliminerade = 0

            For sg_index_grundram = 1 To antalet_kombinationer_utgangsram

                antalrad_utgang = 0
                antalratt_utgang = 0
                antaldiff = 0

                ' antalrad_utgang counts positions where the row's sign is allowed by
                ' utgangssystem. antalratt_utgang counts positions where it is marked in
                ' diff_grundram_utgangsram.
                For i = 1 To spelobjekt

                    If Mid(filtreradenkelrad_usystem(sg_index_grundram), i, 1) = "1" And utgangssystem(aktivt_tvingatfilter(16, j), i, 1) = True Then
                        antalrad_utgang = antalrad_utgang + 1
                    End If

                    If Mid(filtreradenkelrad_usystem(sg_index_grundram), i, 1) = "1" And diff_grundram_utgangsram(aktivt_tvingatfilter(16, j), i, 1) = True Then
                        antalratt_utgang = antalratt_utgang + 1
                    End If

                    If Mid(filtreradenkelrad_usystem(sg_index_grundram), i, 1) = "2" And utgangssystem(aktivt_tvingatfilter(16, j), i, 2) = True Then
                        antalrad_utgang = antalrad_utgang + 1
                    End If

                    If Mid(filtreradenkelrad_usystem(sg_index_grundram), i, 1) = "2" And diff_grundram_utgangsram(aktivt_tvingatfilter(16, j), i, 2) = True Then
                        antalratt_utgang = antalratt_utgang + 1
                    End If

                    If Mid(filtreradenkelrad_usystem(sg_index_grundram), i, 1) = "3" And utgangssystem(aktivt_tvingatfilter(16, j), i, 3) = True Then
                        antalrad_utgang = antalrad_utgang + 1
                    End If

                    If Mid(filtreradenkelrad_usystem(sg_index_grundram), i, 1) = "3" And diff_grundram_utgangsram(aktivt_tvingatfilter(16, j), i, 3) = True Then
                        antalratt_utgang = antalratt_utgang + 1
                    End If

                Next

                ' Example: 3 marked and 5 allowed give 14 + (3 - 5) = 12, which is used as the
                ' column index into diff_diff.
                antaldiff = 14 + (antalratt_utgang - antalrad_utgang)

                If diff_diff(aktivt_tvingatfilter(16, j), antaldiff) = True Then
                    antaleliminerade = antaleliminerade + 1
                    ' Same in-place compaction as the other filters: kept rows move forward and
                    ' slots beyond the new count are ignored afterwards.
                    filtreradenkelrad_usystem(antaleliminerade) = filtreradenkelrad_usystem(sg_index_grundram)
                End If

            Next

            testade_utgangsrader = testade_utgangsrader + 1

            Me.Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"

            Me.DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            Me.DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Differenser"
            Me.DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(16, j)
            Me.DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antaleliminerade
            Me.DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antaleliminerade / antalet_kombinationer_utgangsram) / 100
            Me.DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antaleliminerade
            Me.DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antaleliminerade) / antalet_kombinationer_utgangsram) / 100
            Me.DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antaleliminerade / antalet_kombinationer_grundram_fast)) / 100

            ' Later filters and later Kontrollera_ subs read only the first
            ' antalet_kombinationer_utgangsram entries.
            antalet_kombinationer_utgangsram = antaleliminerade


            My.Application.DoEvents()
        Next
        Exit Sub

Label1:
        Resume Next
    End Sub

    ''' <summary>
    ''' Applies each forced inverse filter. For each row it builds a marker string that has 1, X or
    ''' 2 where the filter and grundram both allow the row's sign, and "-" elsewhere. It then totals
    ''' the pattern hits and keeps the row if antal_inversertyper_utgangsram allows that total.
    ''' </summary>
    Sub Kontrollera_antal_inverser()


        On Error GoTo Label1

        Dim sg_index As Integer
        Dim antaleliminerade As Single = 0
        Dim j As Integer


        Dim inverser As String
        Dim inverserstring As String
        Dim invindex As Integer

        Dim u_antalinverser As Integer

        Dim likevar As Object
        Dim likestring As String

        For j = 1 To antal_tvingat(15)

            antaleliminerade = 0

            For sg_index = 1 To antalet_kombinationer_utgangsram

                ' The string is framed by "-" on both ends, so a pattern that includes the edge
                ' dash can match at the first or last position.
                inverserstring = "-"

                For i = 1 To spelobjekt

                    inverser = "-"

                    ' Signs map as "1" to 1, "2" to X and "3" to 2; a position gets a mark only if
                    ' the filter and grundram both accept the row's sign there.
                    If utgangssystem(aktivt_tvingatfilter(15, j), i, 1) = True And Mid(filtreradenkelrad_usystem(sg_index), i, 1) = "1" And grundram(i, 1) = True Then
                        inverser = "1"
                    End If

                    If utgangssystem(aktivt_tvingatfilter(15, j), i, 2) = True And Mid(filtreradenkelrad_usystem(sg_index), i, 1) = "2" And grundram(i, 2) = True Then
                        inverser = "X"
                    End If

                    If utgangssystem(aktivt_tvingatfilter(15, j), i, 3) = True And Mid(filtreradenkelrad_usystem(sg_index), i, 1) = "3" And grundram(i, 3) = True Then
                        inverser = "2"
                    End If

                    inverserstring = inverserstring & inverser

                Next

                inverserstring = inverserstring & "-"


                u_antalinverser = 0

                ' Each pattern is uppercased and wrapped in * for Like, so it may match anywhere;
                ' ?, # and bracket characters in a pattern also act as Like wildcards.
                For invindex = 1 To antal_inverser_utgangsram(aktivt_tvingatfilter(15, j))

                    inverser = (StrConv(inverser_utgangsram(aktivt_tvingatfilter(15, j), invindex), vbUpperCase))
                    likestring = "*" & StrConv(inverser_utgangsram(aktivt_tvingatfilter(15, j), invindex), vbUpperCase) & "*"

                    ' Like and = bind left to right here, so both parts are Boolean comparisons;
                    ' the pattern must occur in the string and in its reverse.
                    likevar = (inverserstring Like likestring) = True And StrReverse(inverserstring) Like likestring = True

                    If likevar Then
                        ' Adds StrCount's result for the pattern in the reversed string, so the
                        ' total can exceed the number of patterns. Example: "-12X-" reversed is
                        ' "-X21-"; pattern "1" occurs in both, so its count is added.
                        u_antalinverser = u_antalinverser + StrCount(StrReverse(inverserstring), inverser)
                    End If

                Next


                ' The total is a column index, so each allowed total is set to True per filter.
                If antal_inversertyper_utgangsram(aktivt_tvingatfilter(15, j), u_antalinverser) = True Then
                    antaleliminerade = antaleliminerade + 1
                    filtreradenkelrad_usystem(antaleliminerade) = filtreradenkelrad_usystem(sg_index)
                End If

            Next

            testade_utgangsrader = testade_utgangsrader + 1

            Me.Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"

            Me.DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            Me.DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Inverser"
            Me.DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(15, j)
            Me.DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antaleliminerade
            Me.DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antaleliminerade / antalet_kombinationer_utgangsram) / 100
            Me.DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antaleliminerade
            Me.DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antaleliminerade) / antalet_kombinationer_utgangsram) / 100
            Me.DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antaleliminerade / antalet_kombinationer_grundram_fast)) / 100

            antalet_kombinationer_utgangsram = antaleliminerade


            My.Application.DoEvents()
        Next
        Exit Sub


Label1:
        Resume Next
    End Sub

    ''' <summary>
    ''' Applies each forced inverse-type filter. It builds the same framed marker string as the
    ''' inverse filter but ignores grundram, and counts how many of the filter's patterns occur in
    ''' both the string and its reverse. Each pattern adds at most 1, so the total ranges from 0 to
    ''' the pattern count.
    ''' </summary>
    Sub Kontrollera_antal_inverstyper()


        On Error GoTo Label1
        ' Shows the number of forced inverse-type filters in Form1's title bar.
        Form1.Text = antal_tvingat(14)

        Dim sg_index As Integer
        Dim antaleliminerade As Single = 0
        Dim j As Integer

        Dim inverser As String
        Dim inverserstring As String
        Dim invindex As Integer

        Dim u_inverstyper As Integer


        Dim likestring As String

        For j = 1 To antal_tvingat(14)

            antaleliminerade = 0

            For sg_index = 1 To antalet_kombinationer_utgangsram

                inverserstring = "-"

                For i = 1 To spelobjekt

                    inverser = "-"

                    If utgangssystem(aktivt_tvingatfilter(14, j), i, 1) = True And Mid(filtreradenkelrad_usystem(sg_index), i, 1) = "1" Then
                        inverser = "1"
                    End If

                    If utgangssystem(aktivt_tvingatfilter(14, j), i, 2) = True And Mid(filtreradenkelrad_usystem(sg_index), i, 1) = "2" Then
                        inverser = "X"
                    End If

                    If utgangssystem(aktivt_tvingatfilter(14, j), i, 3) = True And Mid(filtreradenkelrad_usystem(sg_index), i, 1) = "3" Then
                        inverser = "2"
                    End If

                    inverserstring = inverserstring & inverser

                Next

                inverserstring = inverserstring & "-"


                u_inverstyper = 0

                For invindex = 1 To antal_inverstyp_utgangsram(aktivt_tvingatfilter(14, j))

                    likestring = "*" & StrConv(inverstyper_utgangsram(aktivt_tvingatfilter(14, j), invindex), vbUpperCase) & "*"

                    ' Both directions must match before the pattern counts; a pattern found only
                    ' forwards adds nothing.
                    If inverserstring Like likestring Then
                        If StrReverse(inverserstring) Like likestring Then
                            u_inverstyper = u_inverstyper + 1
                        End If
                    End If
                Next


                ' Rows whose pattern count is not allowed for this filter fall out, because they
                ' are not copied forward.
                If antal_inverstyper_utgangsram(aktivt_tvingatfilter(14, j), u_inverstyper) = True Then
                    antaleliminerade = antaleliminerade + 1
                    filtreradenkelrad_usystem(antaleliminerade) = filtreradenkelrad_usystem(sg_index)
                End If

            Next

            testade_utgangsrader = testade_utgangsrader + 1

            Me.Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"

            Me.DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            Me.DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Inverstyp"
            Me.DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(14, j)
            Me.DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antaleliminerade
            Me.DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antaleliminerade / antalet_kombinationer_utgangsram) / 100
            Me.DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antaleliminerade
            Me.DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antaleliminerade) / antalet_kombinationer_utgangsram) / 100
            Me.DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antaleliminerade / antalet_kombinationer_grundram_fast)) / 100

            antalet_kombinationer_utgangsram = antaleliminerade


            My.Application.DoEvents()
        Next
        Exit Sub


Label1:
        Resume Next
    End Sub

    ''' <summary>
    ''' Applies each forced sequence filter. It builds an unframed marker string per row, totals
    ''' StrCount's result for every sequence pattern, and keeps rows whose total
    ''' antal_sekvenstyper_utgangsram allows. Unlike the other filters it yields after every row and
    ''' can be cancelled through avbryt.
    ''' </summary>
    Sub Kontrollera_antal_sekvenser()

        Dim inverserstring As String
        Dim inverser As String

        Dim sg_index As Integer
        Dim antaleliminerade As Single = 0


        Dim str As String
        ' The count per pattern is held as a Byte before it is added to the Integer total.
        Dim countval As Byte
        Dim invindex As Integer
        Dim j As Integer
        Dim u_antalinverser As Integer = 0

        On Error GoTo Label1


        For j = 1 To antal_tvingat(13)

            antaleliminerade = 0

            For sg_index = 1 To antalet_kombinationer_utgangsram

                ' No "-" frame is added here, so a pattern includes or excludes the edges only
                ' through the marks themselves.
                inverserstring = ""
                inverser = ""

                For i = 1 To spelobjekt

                    inverser = "-"

                    If utgangssystem(aktivt_tvingatfilter(13, j), i, 1) = True And Mid(filtreradenkelrad_usystem(sg_index), i, 1) = "1" Then
                        inverser = "1"
                    End If

                    If utgangssystem(aktivt_tvingatfilter(13, j), i, 2) = True And Mid(filtreradenkelrad_usystem(sg_index), i, 1) = "2" Then
                        inverser = "X"
                    End If

                    If utgangssystem(aktivt_tvingatfilter(13, j), i, 3) = True And Mid(filtreradenkelrad_usystem(sg_index), i, 1) = "3" Then
                        inverser = "2"
                    End If

                    inverserstring = inverserstring & inverser

                Next
                My.Application.DoEvents()
                ' Leaving here skips the grid row and the count update for this filter. Rows
                ' already copied forward stay where they are, and antalet_kombinationer_utgangsram
                ' keeps its earlier value.
                If avbryt = True Then Exit Sub
                u_antalinverser = 0

                For invindex = 1 To antal_sekvenstyp_utgangsram(aktivt_tvingatfilter(13, j))

                    str = (StrConv(sekvenstyp_utgangsram(aktivt_tvingatfilter(13, j), invindex), vbUpperCase))
                    ' Uppercasing matters because the markers use an uppercase X.
                    countval = StrCount(inverserstring, str)
                    u_antalinverser = u_antalinverser + countval

                Next

                ' Example: two patterns found 2 and 1 times give a total of 3, so the row stays
                ' only if column 3 is True for this filter.
                If antal_sekvenstyper_utgangsram(aktivt_tvingatfilter(13, j), u_antalinverser) = True Then
                    antaleliminerade = antaleliminerade + 1
                    filtreradenkelrad_usystem(antaleliminerade) = filtreradenkelrad_usystem(sg_index)
                End If

            Next


            testade_utgangsrader = testade_utgangsrader + 1


            Me.Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"

            Me.DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            Me.DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Sekvenser"
            Me.DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(13, j)
            Me.DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antaleliminerade
            Me.DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antaleliminerade / antalet_kombinationer_utgangsram) / 100
            Me.DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antaleliminerade
            Me.DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antaleliminerade) / antalet_kombinationer_utgangsram) / 100
            Me.DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antaleliminerade / antalet_kombinationer_grundram_fast)) / 100

            antalet_kombinationer_utgangsram = antaleliminerade
            My.Application.DoEvents()
        Next
        Exit Sub

Label1:
        Resume Next

    End Sub

    ''' <summary>
    ''' Applies each forced sequence-type filter. It builds a marker string that starts with "-" but
    ''' has no closing dash, and counts how many patterns match it forwards. It keeps rows whose
    ''' count antal_filtertyper_utgangsram allows. It has no error handler, so an out-of-range count
    ''' or index raises to the caller.
    ''' </summary>
    Sub Kontrollera_antal_sekvenstyper()

        Dim inverserstring As String
        Dim inverser As String

        ' Used as the loop counter and array index; the Single is converted to an index each time
        ' it is used.
        Dim sg_index As Single
        Dim antaleliminerade As Single = 0

        Dim invindex As Integer
        Dim j As Integer
        Dim u_antalinverser As Integer

        Dim likestring As String

        For j = 1 To antal_tvingat(12)

            antaleliminerade = 0

            For sg_index = 1 To antalet_kombinationer_utgangsram

                ' Only the left edge is framed, so a pattern ending in "-" can never match at the
                ' last position.
                inverserstring = "-"

                For i = 1 To spelobjekt

                    inverser = "-"

                    If utgangssystem(aktivt_tvingatfilter(12, j), i, 1) = True And Mid(filtreradenkelrad_usystem(sg_index), i, 1) = "1" Then
                        inverser = "1"
                    End If

                    If utgangssystem(aktivt_tvingatfilter(12, j), i, 2) = True And Mid(filtreradenkelrad_usystem(sg_index), i, 1) = "2" Then
                        inverser = "X"
                    End If

                    If utgangssystem(aktivt_tvingatfilter(12, j), i, 3) = True And Mid(filtreradenkelrad_usystem(sg_index), i, 1) = "3" Then
                        inverser = "2"
                    End If

                    inverserstring = inverserstring & inverser

                Next

                u_antalinverser = 0

                For invindex = 1 To antal_filtertyp_utgangsram(aktivt_tvingatfilter(12, j))

                    likestring = "*" & UCase(filtertyp_utgangsram(aktivt_tvingatfilter(12, j), invindex)) & "*"

                    ' Only the forward string is tested, and each pattern adds at most 1, whatever
                    ' the number of times it occurs.
                    If inverserstring Like likestring Then
                        u_antalinverser = u_antalinverser + 1
                    End If

                Next
                ' Yields after every row, which keeps the form responsive, but there is no cancel
                ' check as in Kontrollera_antal_sekvenser.
                My.Application.DoEvents()

                If antal_filtertyper_utgangsram(aktivt_tvingatfilter(12, j), u_antalinverser) = True Then
                    antaleliminerade = antaleliminerade + 1
                    filtreradenkelrad_usystem(antaleliminerade) = filtreradenkelrad_usystem(sg_index)

                End If

            Next

            testade_utgangsrader = testade_utgangsrader + 1

            Me.Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"

            Me.DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            Me.DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Sekvenstyper"
            Me.DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(12, j)
            Me.DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antaleliminerade
            Me.DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antaleliminerade / antalet_kombinationer_utgangsram) / 100
            Me.DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antaleliminerade
            Me.DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antaleliminerade) / antalet_kombinationer_utgangsram) / 100
            Me.DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antaleliminerade / antalet_kombinationer_grundram_fast)) / 100

            ' Same handoff as the other filters: the next forced filter works on the reduced set.
            antalet_kombinationer_utgangsram = antaleliminerade

            My.Application.DoEvents()
        Next

    End Sub

End Class
