Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps only the rows of filtreradenkelrad whose point string, built from table 5 of
    ''' antal_Etecken_inverstyp_tabell_grundram, matches an accepted number of the table-5 patterns
    ''' in einversetyp_etabell_grundram. Kept rows are packed to the front of filtreradenkelrad and
    ''' antalet_kombinationer_grundram becomes their count, so whatever runs next sees only these
    ''' rows.
    ''' </summary>
    Public Sub Filtrera_etecken_poang_inverstyp_e()

        ' rest counts kept rows and is also the write index. As Single it holds whole counts
        ' exactly up to 16,777,216, and it starts at zero on every call.
        Dim j, k, rest As Single
        Dim l2 As Integer
        Dim s1 As String
        Dim till As Single
        Dim r2 As Single
        Dim Sträng3 As Object
        Dim antaletspeletsielkod_grundram As Byte
        Dim Sträng5 As String


        ' Only the first antalet_kombinationer_grundram entries of filtreradenkelrad are live.
        ' Entries beyond them are left over from earlier, larger passes and are never read here.
        till = antalet_kombinationer_grundram
        For r2 = 1 To till
            s1 = ""

            ' Each character of the row is the sign 1, 2 or 3 for one of the spelobjekt positions.
            ' The sign picks which value of that position is appended; any other character appends
            ' nothing.
            For l2 = 1 To spelobjekt
                If Mid(filtreradenkelrad(r2), l2, 1) = "1" Then s1 = s1 & "-" & (antal_Etecken_inverstyp_tabell_grundram(l2, 1, 5))
                If Mid(filtreradenkelrad(r2), l2, 1) = "2" Then s1 = s1 & "-" & (antal_Etecken_inverstyp_tabell_grundram(l2, 2, 5))
                If Mid(filtreradenkelrad(r2), l2, 1) = "3" Then s1 = s1 & "-" & (antal_Etecken_inverstyp_tabell_grundram(l2, 3, 5))

            Next
            ' The match count is reset for every row, so counts never carry over between rows.
            antaletspeletsielkod_grundram = 0
            ' Example: signs 1, 3, 2 with table values 4, 0, 7 build "-4-0-7", which is padded to
            ' "----4-0-7---". The dashes on both sides let a pattern that starts or ends with a
            ' dash also match at the first or last position.
            s1 = "---" & s1 & "---"
            For k = 1 To antal_etabell_inverstyp_grundram(5)
                ' Wrapping the table entry in stars makes Like search for it anywhere in s1.
                ' Digits and dashes are matched literally.
                Sträng5 = "*" & (einversetyp_etabell_grundram(k, 5)) & "*"
                If s1 Like Sträng5 = True Then
                    Sträng3 = Sträng5
                    ' Copies the pattern into Sträng3 back to front, so "*-4-0-*" becomes
                    ' "*-0-4-*". The stars stay at both ends, while a multi-digit value such as 12
                    ' reads as 21 in the reversed form.
                    For j = Len(Sträng5) To 1 Step -1
                        Mid$(Sträng3, j, 1) = Mid$(Sträng5, Len(Sträng5) - j + 1, 1)
                    Next
                    ' A pattern adds to the count only when it is found both as written and
                    ' reversed. With s1 = "----4-0-7---", "-4-0-" is present but "-0-4-" is not,
                    ' so nothing is added. The counter is a Byte, so counts run from 0 to 255.
                    If s1 Like Sträng3 = True Then antaletspeletsielkod_grundram = antaletspeletsielkod_grundram + 1
                End If
            Next

            ' A Boolean table indexed by match count and table number decides whether this row's
            ' count is accepted. The row is kept only when that entry is True.
            If (antal_etabell_inverstyper_grundram(antaletspeletsielkod_grundram, 5)) = True Then
                rest = rest + 1
                ' Packing in place works because rest never exceeds r2, so the write only reaches
                ' a slot that has already been read.
                filtreradenkelrad(rest) = filtreradenkelrad(r2)
            End If
        Next
        ' These cells must be filled before antalet_kombinationer_grundram is set to rest below,
        ' because the percentages divide by the count that entered this filter.
        DataGridView1.Rows(102).Cells(1).Value = rest
        ' Int(10000 * x) / 100 truncates to two decimals. For example, 1234 kept of 5000 gives
        ' 24.68, and the 3766 removed give 75.32.
        DataGridView1.Rows(102).Cells(2).Value = Int(10000 * rest / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(102).Cells(3).Value = antalet_kombinationer_grundram - rest
        DataGridView1.Rows(102).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - rest) / antalet_kombinationer_grundram) / 100

        ' Unlike cell 2, this share is measured against antalet_kombinationer_grundram_fast rather
        ' than the count entering this filter.
        DataGridView1.Rows(102).Cells(5).Value = Int(10000 * (rest / antalet_kombinationer_grundram_fast)) / 100

        ' För kopiering till den andra skärmen ###########################################################

        Form89.DataGridView1.Rows(102).Cells(1).Value = rest
        ' Same values as on this form, so both screens show identical figures.
        Form89.DataGridView1.Rows(102).Cells(2).Value = Int(10000 * rest / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(102).Cells(3).Value = antalet_kombinationer_grundram - rest
        Form89.DataGridView1.Rows(102).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - rest) / antalet_kombinationer_grundram) / 100

        Form89.DataGridView1.Rows(102).Cells(5).Value = Int(10000 * (rest / antalet_kombinationer_grundram_fast)) / 100

        ' För kopiering till den andra skärmen ############################################################

        antalet_kombinationer_grundram = rest
        ' Processes pending window messages so both grids can repaint before control returns to
        ' the caller.
        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Same filter as the table-5 version, but it uses table 6 throughout and reports in grid row
    ''' 103.
    ''' </summary>
    Public Sub Filtrera_etecken_poang_inverstyp_f()

        Dim j, k, rest As Single
        Dim l2 As Integer
        Dim s1 As String
        Dim till As Single
        Dim r2 As Single
        Dim Sträng3 As Object
        Dim antaletspeletsielkod_grundram As Byte
        Dim Sträng6 As String


        till = antalet_kombinationer_grundram
        For r2 = 1 To till
            s1 = ""

            For l2 = 1 To spelobjekt
                If Mid(filtreradenkelrad(r2), l2, 1) = "1" Then s1 = s1 & "-" & (antal_Etecken_inverstyp_tabell_grundram(l2, 1, 6))
                If Mid(filtreradenkelrad(r2), l2, 1) = "2" Then s1 = s1 & "-" & (antal_Etecken_inverstyp_tabell_grundram(l2, 2, 6))
                If Mid(filtreradenkelrad(r2), l2, 1) = "3" Then s1 = s1 & "-" & (antal_Etecken_inverstyp_tabell_grundram(l2, 3, 6))

            Next
            antaletspeletsielkod_grundram = 0
            ' The padding is needed here for the same reason as in the table-5 version.
            s1 = "---" & s1 & "---"
            For k = 1 To antal_etabell_inverstyp_grundram(6)
                Sträng6 = "*" & (einversetyp_etabell_grundram(k, 6)) & "*"
                If s1 Like Sträng6 = True Then
                    Sträng3 = Sträng6
                    For j = Len(Sträng6) To 1 Step -1
                        Mid$(Sträng3, j, 1) = Mid$(Sträng6, Len(Sträng6) - j + 1, 1)
                    Next
                    ' The row is counted only when both the pattern and its reverse are found; the
                    ' count is a Byte, as before.
                    If s1 Like Sträng3 = True Then antaletspeletsielkod_grundram = antaletspeletsielkod_grundram + 1
                End If
            Next

            ' The accepted counts come from column 6 of the Boolean table.
            If (antal_etabell_inverstyper_grundram(antaletspeletsielkod_grundram, 6)) = True Then
                rest = rest + 1
                filtreradenkelrad(rest) = filtreradenkelrad(r2)
            End If
        Next

        ' Filled before the count is replaced, with percentages truncated to two decimals.
        DataGridView1.Rows(103).Cells(1).Value = rest
        DataGridView1.Rows(103).Cells(2).Value = Int(10000 * rest / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(103).Cells(3).Value = antalet_kombinationer_grundram - rest
        DataGridView1.Rows(103).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - rest) / antalet_kombinationer_grundram) / 100

        DataGridView1.Rows(103).Cells(5).Value = Int(10000 * (rest / antalet_kombinationer_grundram_fast)) / 100

        ' För kopiering till den andra skärmen ###########################################################

        Form89.DataGridView1.Rows(103).Cells(1).Value = rest
        Form89.DataGridView1.Rows(103).Cells(2).Value = Int(10000 * rest / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(103).Cells(3).Value = antalet_kombinationer_grundram - rest
        Form89.DataGridView1.Rows(103).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - rest) / antalet_kombinationer_grundram) / 100

        Form89.DataGridView1.Rows(103).Cells(5).Value = Int(10000 * (rest / antalet_kombinationer_grundram_fast)) / 100

        ' För kopiering till den andra skärmen ############################################################

        antalet_kombinationer_grundram = rest
        My.Application.DoEvents()

    End Sub
    ''' <summary>
    ''' Same filter using table 7 for values, patterns and accepted counts, reporting in grid row
    ''' 104.
    ''' </summary>
    Public Sub Filtrera_etecken_poang_inverstyp_g()

        Dim j, k, rest As Single
        Dim l2 As Integer
        Dim s1 As String
        Dim till As Single
        Dim r2 As Single
        Dim Sträng3 As Object
        Dim antaletspeletsielkod_grundram As Byte
        Dim Sträng7 As String

        till = antalet_kombinationer_grundram
        For r2 = 1 To till
            s1 = ""

            For l2 = 1 To spelobjekt
                If Mid(filtreradenkelrad(r2), l2, 1) = "1" Then s1 = s1 & "-" & (antal_Etecken_inverstyp_tabell_grundram(l2, 1, 7))
                If Mid(filtreradenkelrad(r2), l2, 1) = "2" Then s1 = s1 & "-" & (antal_Etecken_inverstyp_tabell_grundram(l2, 2, 7))
                If Mid(filtreradenkelrad(r2), l2, 1) = "3" Then s1 = s1 & "-" & (antal_Etecken_inverstyp_tabell_grundram(l2, 3, 7))

            Next
            antaletspeletsielkod_grundram = 0
            s1 = "---" & s1 & "---"
            For k = 1 To antal_etabell_inverstyp_grundram(7)
                Sträng7 = "*" & (einversetyp_etabell_grundram(k, 7)) & "*"
                If s1 Like Sträng7 = True Then
                    Sträng3 = Sträng7
                    For j = Len(Sträng7) To 1 Step -1
                        Mid$(Sträng3, j, 1) = Mid$(Sträng7, Len(Sträng7) - j + 1, 1)
                    Next
                    If s1 Like Sträng3 = True Then antaletspeletsielkod_grundram = antaletspeletsielkod_grundram + 1
                End If
            Next

            ' The accepted counts come from column 7.
            If (antal_etabell_inverstyper_grundram(antaletspeletsielkod_grundram, 7)) = True Then
                rest = rest + 1
                filtreradenkelrad(rest) = filtreradenkelrad(r2)
            End If
        Next

        DataGridView1.Rows(104).Cells(1).Value = rest
        DataGridView1.Rows(104).Cells(2).Value = Int(10000 * rest / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(104).Cells(3).Value = antalet_kombinationer_grundram - rest
        DataGridView1.Rows(104).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - rest) / antalet_kombinationer_grundram) / 100

        DataGridView1.Rows(104).Cells(5).Value = Int(10000 * (rest / antalet_kombinationer_grundram_fast)) / 100

        ' För kopiering till den andra skärmen ###########################################################

        Form89.DataGridView1.Rows(104).Cells(1).Value = rest
        Form89.DataGridView1.Rows(104).Cells(2).Value = Int(10000 * rest / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(104).Cells(3).Value = antalet_kombinationer_grundram - rest
        Form89.DataGridView1.Rows(104).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - rest) / antalet_kombinationer_grundram) / 100

        Form89.DataGridView1.Rows(104).Cells(5).Value = Int(10000 * (rest / antalet_kombinationer_grundram_fast)) / 100

        ' För kopiering till den andra skärmen ############################################################

        antalet_kombinationer_grundram = rest
        My.Application.DoEvents()

    End Sub
    ''' <summary>
    ''' Same filter using table 8 for values, patterns and accepted counts, reporting in grid row
    ''' 105.
    ''' </summary>
    Public Sub Filtrera_etecken_poang_inverstyp_h()

        Dim j, k, rest As Single
        Dim l2 As Integer
        Dim s1 As String
        Dim till As Single
        Dim r2 As Single
        Dim Sträng3 As Object
        Dim antaletspeletsielkod_grundram As Byte
        Dim Sträng8 As String

        till = antalet_kombinationer_grundram
        For r2 = 1 To till
            s1 = ""

            For l2 = 1 To spelobjekt
                If Mid(filtreradenkelrad(r2), l2, 1) = "1" Then s1 = s1 & "-" & (antal_Etecken_inverstyp_tabell_grundram(l2, 1, 8))
                If Mid(filtreradenkelrad(r2), l2, 1) = "2" Then s1 = s1 & "-" & (antal_Etecken_inverstyp_tabell_grundram(l2, 2, 8))
                If Mid(filtreradenkelrad(r2), l2, 1) = "3" Then s1 = s1 & "-" & (antal_Etecken_inverstyp_tabell_grundram(l2, 3, 8))

            Next
            antaletspeletsielkod_grundram = 0
            s1 = "---" & s1 & "---"
            For k = 1 To antal_etabell_inverstyp_grundram(8)
                Sträng8 = "*" & (einversetyp_etabell_grundram(k, 8)) & "*"
                If s1 Like Sträng8 = True Then
                    Sträng3 = Sträng8
                    For j = Len(Sträng8) To 1 Step -1
                        Mid$(Sträng3, j, 1) = Mid$(Sträng8, Len(Sträng8) - j + 1, 1)
                    Next
                    If s1 Like Sträng3 = True Then antaletspeletsielkod_grundram = antaletspeletsielkod_grundram + 1
                End If
            Next

            ' The accepted counts come from column 8.
            If (antal_etabell_inverstyper_grundram(antaletspeletsielkod_grundram, 8)) = True Then
                rest = rest + 1
                filtreradenkelrad(rest) = filtreradenkelrad(r2)
            End If
        Next

        DataGridView1.Rows(105).Cells(1).Value = rest
        DataGridView1.Rows(105).Cells(2).Value = Int(10000 * rest / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(105).Cells(3).Value = antalet_kombinationer_grundram - rest
        DataGridView1.Rows(105).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - rest) / antalet_kombinationer_grundram) / 100

        DataGridView1.Rows(105).Cells(5).Value = Int(10000 * (rest / antalet_kombinationer_grundram_fast)) / 100

        ' För kopiering till den andra skärmen ###########################################################

        Form89.DataGridView1.Rows(105).Cells(1).Value = rest
        Form89.DataGridView1.Rows(105).Cells(2).Value = Int(10000 * rest / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(105).Cells(3).Value = antalet_kombinationer_grundram - rest
        Form89.DataGridView1.Rows(105).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - rest) / antalet_kombinationer_grundram) / 100

        Form89.DataGridView1.Rows(105).Cells(5).Value = Int(10000 * (rest / antalet_kombinationer_grundram_fast)) / 100

        ' För kopiering till den andra skärmen ############################################################

        antalet_kombinationer_grundram = rest
        My.Application.DoEvents()

    End Sub
    ''' <summary>
    ''' Keeps rows whose point difference for set 1 lies in an inclusive range. For every position,
    ''' the sign selects two values from etabell_poangdiff_aktivtabell (last index 1 and 2), and
    ''' each is summed separately. The row is kept when the first sum minus the second lies between
    ''' etabell_min_sft_poangdiff_grundrgam(1) and etabell_max_sft_poangdiff_grundrgam(1).
    ''' </summary>
    Public Sub Filtrera_etecken_poang_diff_grundram_a()


        Dim l2, l3 As Integer
        Dim poangsumma_diff As Single
        Dim till As Single
        Dim r2, rest As Single
        Dim j As Integer


        till = antalet_kombinationer_grundram
        For r2 = 1 To till
            ' Sums restart at zero for each row. They are Integer, so table values are added as
            ' whole numbers.
            l2 = 0
            l3 = 0
            poangsumma_diff = 0

            For j = 1 To spelobjekt
                ' A character other than 1, 2 or 3 adds nothing to either sum.
                If Mid(filtreradenkelrad(r2), j, 1) = "1" Then
                    l2 = l2 + etabell_poangdiff_aktivtabell(j, 1, 1, 1)
                    l3 = l3 + etabell_poangdiff_aktivtabell(j, 1, 1, 2)
                End If
                If Mid(filtreradenkelrad(r2), j, 1) = "2" Then
                    l2 = l2 + etabell_poangdiff_aktivtabell(j, 2, 1, 1)
                    l3 = l3 + etabell_poangdiff_aktivtabell(j, 2, 1, 2)
                End If
                If Mid(filtreradenkelrad(r2), j, 1) = "3" Then
                    l2 = l2 + etabell_poangdiff_aktivtabell(j, 3, 1, 1)
                    l3 = l3 + etabell_poangdiff_aktivtabell(j, 3, 1, 2)

                End If
                ' Updated after every position, but only the value after the last position is
                ' tested below.
                poangsumma_diff = l2 - l3
            Next
            ' Both bounds are inclusive. Sums of 12 and 9 give a difference of 3, which is kept
            ' when min is 3 or less and max is 3 or more. A min of 4 or a max of 2 would drop the
            ' row.
            If etabell_min_sft_poangdiff_grundrgam(1) <= poangsumma_diff And etabell_max_sft_poangdiff_grundrgam(1) >= poangsumma_diff = True Then
                rest = rest + 1
                ' As in the other filters, rest never passes r2, so packing overwrites only rows
                ' already tested.
                filtreradenkelrad(rest) = filtreradenkelrad(r2)
            End If
        Next
        ' Filled before the count is replaced, with percentages truncated to two decimals as in
        ' the other filters.
        DataGridView1.Rows(90).Cells(1).Value = rest
        DataGridView1.Rows(90).Cells(2).Value = Int(10000 * rest / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(90).Cells(3).Value = antalet_kombinationer_grundram - rest
        DataGridView1.Rows(90).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - rest) / antalet_kombinationer_grundram) / 100

        DataGridView1.Rows(90).Cells(5).Value = Int(10000 * (rest / antalet_kombinationer_grundram_fast)) / 100


        Form89.DataGridView1.Rows(90).Cells(1).Value = rest
        Form89.DataGridView1.Rows(90).Cells(2).Value = Int(10000 * rest / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(90).Cells(3).Value = antalet_kombinationer_grundram - rest
        Form89.DataGridView1.Rows(90).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - rest) / antalet_kombinationer_grundram) / 100

        Form89.DataGridView1.Rows(90).Cells(5).Value = Int(10000 * (rest / antalet_kombinationer_grundram_fast)) / 100


        ' From here on, later filters see only the rows kept here.
        antalet_kombinationer_grundram = rest

        My.Application.DoEvents()

    End Sub
    ''' <summary>
    ''' Same as the set-1 variant, but it uses third index 2 of etabell_poangdiff_aktivtabell and
    ''' bound index 2, and reports in grid row 91.
    ''' </summary>
    Public Sub Filtrera_etecken_poang_diff_grundram_b()


        Dim l2, l3 As Integer
        Dim poangsumma_diff As Single
        Dim till As Single
        Dim r2, rest As Single
        Dim j As Integer


        till = antalet_kombinationer_grundram
        For r2 = 1 To till
            l2 = 0
            l3 = 0
            poangsumma_diff = 0

            For j = 1 To spelobjekt
                If Mid(filtreradenkelrad(r2), j, 1) = "1" Then
                    l2 = l2 + etabell_poangdiff_aktivtabell(j, 1, 2, 1)
                    l3 = l3 + etabell_poangdiff_aktivtabell(j, 1, 2, 2)
                End If
                If Mid(filtreradenkelrad(r2), j, 1) = "2" Then
                    l2 = l2 + etabell_poangdiff_aktivtabell(j, 2, 2, 1)
                    l3 = l3 + etabell_poangdiff_aktivtabell(j, 2, 2, 2)
                End If
                If Mid(filtreradenkelrad(r2), j, 1) = "3" Then
                    l2 = l2 + etabell_poangdiff_aktivtabell(j, 3, 2, 1)
                    l3 = l3 + etabell_poangdiff_aktivtabell(j, 3, 2, 2)

                End If
                poangsumma_diff = l2 - l3
            Next
            ' Inclusive range taken from index 2 of the min and max tables.
            If etabell_min_sft_poangdiff_grundrgam(2) <= poangsumma_diff And etabell_max_sft_poangdiff_grundrgam(2) >= poangsumma_diff = True Then
                rest = rest + 1
                filtreradenkelrad(rest) = filtreradenkelrad(r2)
            End If
        Next
        ' Must be written while antalet_kombinationer_grundram still holds the count that entered
        ' this filter.
        DataGridView1.Rows(91).Cells(1).Value = rest
        DataGridView1.Rows(91).Cells(2).Value = Int(10000 * rest / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(91).Cells(3).Value = antalet_kombinationer_grundram - rest
        DataGridView1.Rows(91).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - rest) / antalet_kombinationer_grundram) / 100

        DataGridView1.Rows(91).Cells(5).Value = Int(10000 * (rest / antalet_kombinationer_grundram_fast)) / 100


        Form89.DataGridView1.Rows(91).Cells(1).Value = rest
        Form89.DataGridView1.Rows(91).Cells(2).Value = Int(10000 * rest / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(91).Cells(3).Value = antalet_kombinationer_grundram - rest
        Form89.DataGridView1.Rows(91).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - rest) / antalet_kombinationer_grundram) / 100

        Form89.DataGridView1.Rows(91).Cells(5).Value = Int(10000 * (rest / antalet_kombinationer_grundram_fast)) / 100

        ' The kept count becomes the live length of filtreradenkelrad for the next filter.
        antalet_kombinationer_grundram = rest

        My.Application.DoEvents()

    End Sub

End Class
