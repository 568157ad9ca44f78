Imports System.Data.OleDb
Imports System.Math
Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies each active filter in group 118 in turn to the surviving rows. Each row is turned
    ''' into per-position ranking values, and the runs of exactly ten strict rises (or falls) are
    ''' counted. The row is kept or dropped on that count. Every filter narrows
    ''' filtreradenkelrad_usystem and antalet_kombinationer_utgangsram, so each later filter sees
    ''' only what the earlier ones kept.
    ''' </summary>
    Sub Kontrollera_antal_stigande_tiolingar()
        Const Max_spelobjekt As Byte = 13
        ' Slots 1 to 13 hold one ranking value per match position; slot 0 is unused. The value 250
        ' marks a position with no ranking value, and any pair that touches it ends a run.
        Dim kontinuerliga(Max_spelobjekt) As Byte
        Dim i As Single
        Dim k As Single
        Dim j As Byte
        Dim stigande_raknare As Integer
        Dim antal_uppfyller_stigande As Single
        Dim antal_sant_stigande As Single

        ' Filters run in order, and each one starts from the rows left by the previous one, so
        ' this order changes the counts and percentages shown.
        For i = 1 To antal_tvingat(118)
            antal_uppfyller_stigande = 0
            ' When finns_rad rejects a filter, the GoTo jumps to the Next. That filter is skipped,
            ' and no grid row is written for it.
            If finns_rad(aktivt_tvingatfilter(118, i)) = False Then
                GoTo nasta_fall4448
            End If
            ' The upper bound is read once, when the loop starts, so the kept count written back
            ' after this loop takes effect only for the next filter.
            For w = 1 To antalet_kombinationer_utgangsram
                ' The counter is reset for every row, so a run never carries over from one row to
                ' the next.
                stigande_raknare = 0
                For k = 1 To spelobjekt
                    ' This sits inside the position loop, but its only effect is that the tally
                    ' starts at zero for each row before the comparisons begin.
                    antal_sant_stigande = 0
                    ' The sentinel is the default: the position keeps it unless one of the three
                    ' checks below matches.
                    kontinuerliga(k) = 250
                    ' A position gets a value only when the filter allows sign 1 at that position
                    ' and the row has "1" there. Val then parses the stored ranking text for that
                    ' sign. A row character matches at most one of these three checks.
                    If utgangssystem(aktivt_tvingatfilter(118, i), k, 1) And Mid(filtreradenkelrad_usystem(w), k, 1) = "1" Then kontinuerliga(k) = Val(stigande_utgangsram(aktivt_tvingatfilter(118, i), 1, k))
                    If utgangssystem(aktivt_tvingatfilter(118, i), k, 2) And Mid(filtreradenkelrad_usystem(w), k, 1) = "2" Then kontinuerliga(k) = Val(stigande_utgangsram(aktivt_tvingatfilter(118, i), 2, k))
                    If utgangssystem(aktivt_tvingatfilter(118, i), k, 3) And Mid(filtreradenkelrad_usystem(w), k, 1) = "3" Then kontinuerliga(k) = Val(stigande_utgangsram(aktivt_tvingatfilter(118, i), 3, k))
                Next
                ' The filter's direction flag for step length 10 chooses between counting strict
                ' rises (True) and strict falls (False).
                If stigande(aktivt_tvingatfilter(118, i), 10) = True Then
                    ' Pairs (1,2) up to (spelobjekt-1, spelobjekt) are compared. With 13 positions
                    ' that gives 12 pairs, and a ten-step run needs 11 consecutive positions, so
                    ' at most one such run fits in a row.
                    For j = 1 To spelobjekt - 1
                        ' A sentinel on either side ends the current run. The run is tallied only
                        ' if it has exactly 10 steps, so runs of 11 or 12 steps count for nothing.
                        If kontinuerliga(j) = 250 Or kontinuerliga(j + 1) = 250 Then
                            If stigande_raknare = 10 Then antal_sant_stigande += 1
                            stigande_raknare = 0
                        ElseIf kontinuerliga(j) < kontinuerliga(j + 1) Then
                            stigande_raknare += 1
                        Else
                            ' A run that is still open after the last pair is tallied after the
                            ' loop, because only a break adds to the tally here.
                            If stigande_raknare = 10 Then antal_sant_stigande += 1
                            stigande_raknare = 0
                        End If
                    Next
                Else
                    ' Mirror of the rising branch, using > so that only strictly falling steps
                    ' extend the run.
                    For j = 1 To spelobjekt - 1
                        If kontinuerliga(j) = 250 Or kontinuerliga(j + 1) = 250 Then
                            If stigande_raknare = 10 Then antal_sant_stigande += 1
                            stigande_raknare = 0
                        ElseIf kontinuerliga(j) > kontinuerliga(j + 1) Then
                            stigande_raknare += 1
                        Else
                            If stigande_raknare = 10 Then antal_sant_stigande += 1
                            stigande_raknare = 0
                        End If
                    Next
                End If
                If stigande_raknare = 10 Then antal_sant_stigande += 1
                ' e_tecken_stigandeval makes the keep decision from the filter, the step length
                ' and this row's tally of exact-length runs.
                If e_tecken_stigandeval(aktivt_tvingatfilter(118, i), 10, antal_sant_stigande) = True Then
                    antal_uppfyller_stigande += 1
                    ' The row list is compacted in place. The write index antal_uppfyller_stigande
                    ' never exceeds w, so a row that has not been read yet is never overwritten.
                    filtreradenkelrad_usystem(antal_uppfyller_stigande) = filtreradenkelrad_usystem(w)
                End If
            Next
            testade_utgangsrader += 1
            ' The share is truncated, not rounded, to two decimals. For example, 7 of 30 filters
            ' gives 10000*7/30 = 2333.33, Int gives 2333, and the label shows 23.33 %.
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / (totalt_antal_utgangsfilter)) / 100 & " %"
            ' Rows.Add appends at the end, and the code then addresses row antalfilter-1. This
            ' holds only while antalfilter equals the grid's row count before the add.
            DataGridView2.Rows.Add()
            antalfilter += 1
            ' The two direction checks are complementary, so exactly one label is written.
            If stigande(aktivt_tvingatfilter(118, i), 10) = True Then
                DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Stigande tio steg "
            End If
            If stigande(aktivt_tvingatfilter(118, i), 10) = False Then
                DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Fallande tio steg "
            End If
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(118, i)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antal_uppfyller_stigande
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antal_uppfyller_stigande / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antal_uppfyller_stigande
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antal_uppfyller_stigande) / antalet_kombinationer_utgangsram) / 100
            ' This share is taken against the fixed base count, so it shows how much of the
            ' starting pool is left after all filters applied so far.
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antal_uppfyller_stigande / antalet_kombinationer_grundram_fast)) / 100
            ' The next filter, in this group or any later routine that reads this count, sees only
            ' the kept rows.
            antalet_kombinationer_utgangsram = antal_uppfyller_stigande
            ' Lets the form repaint the label and grid between filters, since the whole run
            ' happens on the UI thread.
            My.Application.DoEvents()
' Jump target for a rejected filter. It sits before the Next, so only that filter is skipped.
nasta_fall4448:
        Next
    End Sub

    ''' <summary>
    ''' Same row filtering as the ten-step routine, applied to the active filters in group 117,
    ''' keeping rows by the tally of runs of exactly nine strict rises or falls.
    ''' </summary>
    Sub Kontrollera_antal_stigande_niolingar()
        Const Max_spelobjekt As Byte = 13
        Dim kontinuerliga(Max_spelobjekt) As Byte
        Dim i As Single
        Dim k As Single
        Dim j As Byte
        Dim stigande_raknare As Integer
        Dim antal_uppfyller_stigande As Single
        Dim antal_sant_stigande As Single

        For i = 1 To antal_tvingat(117)
            ' The check comes before the kept count is reset. That order makes no difference,
            ' because the jump skips the rest of this filter anyway.
            If finns_rad(aktivt_tvingatfilter(117, i)) = False Then GoTo nasta_fall4449
            antal_uppfyller_stigande = 0
            For w = 1 To antalet_kombinationer_utgangsram
                stigande_raknare = 0
                For k = 1 To spelobjekt
                    antal_sant_stigande = 0
                    kontinuerliga(k) = 250
                    ' Each position takes the ranking value stored for the sign the row holds
                    ' there, and only if the filter allows that sign; otherwise the 250 sentinel
                    ' stays.
                    If utgangssystem(aktivt_tvingatfilter(117, i), k, 1) And Mid(filtreradenkelrad_usystem(w), k, 1) = "1" Then kontinuerliga(k) = Val(stigande_utgangsram(aktivt_tvingatfilter(117, i), 1, k))
                    If utgangssystem(aktivt_tvingatfilter(117, i), k, 2) And Mid(filtreradenkelrad_usystem(w), k, 1) = "2" Then kontinuerliga(k) = Val(stigande_utgangsram(aktivt_tvingatfilter(117, i), 2, k))
                    If utgangssystem(aktivt_tvingatfilter(117, i), k, 3) And Mid(filtreradenkelrad_usystem(w), k, 1) = "3" Then kontinuerliga(k) = Val(stigande_utgangsram(aktivt_tvingatfilter(117, i), 3, k))
                Next
                If stigande(aktivt_tvingatfilter(117, i), 9) = True Then
                    ' Example: values 1,2,3,4,5,6,7,8,9,10,4,… rise nine times over pairs (1,2) to
                    ' (9,10). Pair (10,11) breaks with the counter at 9, so the tally becomes 1.
                    For j = 1 To spelobjekt - 1
                        ' A sentinel ends the run, and it is tallied only at exactly nine steps.
                        If kontinuerliga(j) = 250 Or kontinuerliga(j + 1) = 250 Then
                            If stigande_raknare = 9 Then antal_sant_stigande += 1
                            stigande_raknare = 0
                        ElseIf kontinuerliga(j) < kontinuerliga(j + 1) Then
                            stigande_raknare += 1
                        Else
                            If stigande_raknare = 9 Then antal_sant_stigande += 1
                            stigande_raknare = 0
                        End If
                    Next
                Else
                    ' Falling variant: a strict drop extends the run, and an equal or higher value
                    ' ends it.
                    For j = 1 To spelobjekt - 1
                        If kontinuerliga(j) = 250 Or kontinuerliga(j + 1) = 250 Then
                            If stigande_raknare = 9 Then antal_sant_stigande += 1
                            stigande_raknare = 0
                        ElseIf kontinuerliga(j) > kontinuerliga(j + 1) Then
                            stigande_raknare += 1
                        Else
                            If stigande_raknare = 9 Then antal_sant_stigande += 1
                            stigande_raknare = 0
                        End If
                    Next
                End If
                If stigande_raknare = 9 Then antal_sant_stigande += 1
                ' The tally of exact nine-step runs is passed along with step length 9.
                If e_tecken_stigandeval(aktivt_tvingatfilter(117, i), 9, antal_sant_stigande) = True Then
                    antal_uppfyller_stigande += 1
                    ' Kept rows slide down to the front of the shared row array, in their original
                    ' order.
                    filtreradenkelrad_usystem(antal_uppfyller_stigande) = filtreradenkelrad_usystem(w)
                End If
            Next
            testade_utgangsrader += 1
            ' The progress counter is shared with the other filter routines, so the label tracks
            ' all filter groups together.
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / (totalt_antal_utgangsfilter)) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter += 1
            If stigande(aktivt_tvingatfilter(117, i), 9) = True Then
                DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Stigande nio steg "
            End If
            If stigande(aktivt_tvingatfilter(117, i), 9) = False Then
                DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Fallande nio steg "
            End If
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(117, i)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antal_uppfyller_stigande
            ' The kept percent is taken against the count before this filter, which is replaced
            ' two lines later.
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antal_uppfyller_stigande / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antal_uppfyller_stigande
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antal_uppfyller_stigande) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antal_uppfyller_stigande / antalet_kombinationer_grundram_fast)) / 100
            ' Later filters work only on the rows this filter kept.
            antalet_kombinationer_utgangsram = antal_uppfyller_stigande
            My.Application.DoEvents()
nasta_fall4449:
        Next
    End Sub

    ''' <summary>
    ''' Eight-step version: it filters the surviving rows through the active filters in group 116
    ''' and counts runs of exactly eight strict rises or falls.
    ''' </summary>
    Sub Kontrollera_antal_stigande_attlingar()
        Const Max_spelobjekt As Byte = 13
        Dim kontinuerliga(Max_spelobjekt) As Byte
        Dim i As Single
        Dim k As Single
        Dim j As Byte
        Dim stigande_raknare As Integer
        Dim antal_uppfyller_stigande As Single
        Dim antal_sant_stigande As Single

        For i = 1 To antal_tvingat(116)
            antal_uppfyller_stigande = 0
            ' A rejected filter is skipped here: nothing is filtered or written to the grid for
            ' it.
            If finns_rad(aktivt_tvingatfilter(116, i)) = False Then
                GoTo nasta_fall4450
            End If
            For w = 1 To antalet_kombinationer_utgangsram
                stigande_raknare = 0
                For k = 1 To spelobjekt
                    antal_sant_stigande = 0
                    ' Any position whose sign the filter does not cover keeps 250 and splits the
                    ' row into separate stretches.
                    kontinuerliga(k) = 250
                    If utgangssystem(aktivt_tvingatfilter(116, i), k, 1) And Mid(filtreradenkelrad_usystem(w), k, 1) = "1" Then kontinuerliga(k) = Val(stigande_utgangsram(aktivt_tvingatfilter(116, i), 1, k))
                    If utgangssystem(aktivt_tvingatfilter(116, i), k, 2) And Mid(filtreradenkelrad_usystem(w), k, 1) = "2" Then kontinuerliga(k) = Val(stigande_utgangsram(aktivt_tvingatfilter(116, i), 2, k))
                    If utgangssystem(aktivt_tvingatfilter(116, i), k, 3) And Mid(filtreradenkelrad_usystem(w), k, 1) = "3" Then kontinuerliga(k) = Val(stigande_utgangsram(aktivt_tvingatfilter(116, i), 3, k))
                Next
                ' The direction flag for step length 8 picks the comparison used for this filter.
                If stigande(aktivt_tvingatfilter(116, i), 8) = True Then
                    For j = 1 To spelobjekt - 1
                        If kontinuerliga(j) = 250 Or kontinuerliga(j + 1) = 250 Then
                            ' Only a run of exactly eight steps ended by a sentinel counts. Seven
                            ' or nine steps count for nothing.
                            If stigande_raknare = 8 Then antal_sant_stigande += 1
                            stigande_raknare = 0
                        ElseIf kontinuerliga(j) < kontinuerliga(j + 1) Then
                            stigande_raknare += 1
                        Else
                            ' Example: eight rises over pairs (2,3) to (9,10), then a drop at
                            ' (10,11), tally 1. If the drop came at (11,12) instead, the run would
                            ' be nine steps and the tally would stay 0.
                            If stigande_raknare = 8 Then antal_sant_stigande += 1
                            stigande_raknare = 0
                        End If
                    Next
                Else
                    For j = 1 To spelobjekt - 1
                        If kontinuerliga(j) = 250 Or kontinuerliga(j + 1) = 250 Then
                            If stigande_raknare = 8 Then antal_sant_stigande += 1
                            stigande_raknare = 0
                        ElseIf kontinuerliga(j) > kontinuerliga(j + 1) Then
                            stigande_raknare += 1
                        Else
                            If stigande_raknare = 8 Then antal_sant_stigande += 1
                            stigande_raknare = 0
                        End If
                    Next
                End If
                If stigande_raknare = 8 Then antal_sant_stigande += 1
                ' The keep decision gets the tally for step length 8.
                If e_tecken_stigandeval(aktivt_tvingatfilter(116, i), 8, antal_sant_stigande) = True Then
                    antal_uppfyller_stigande += 1
                    ' The compaction writes only to indexes up to the current row, so the loop can
                    ' go on reading rows above them.
                    filtreradenkelrad_usystem(antal_uppfyller_stigande) = filtreradenkelrad_usystem(w)
                End If
            Next
            testade_utgangsrader += 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / (totalt_antal_utgangsfilter)) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter += 1
            If stigande(aktivt_tvingatfilter(116, i), 8) = True Then
                DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Stigande åtta steg "
            End If
            If stigande(aktivt_tvingatfilter(116, i), 8) = False Then
                DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Fallande åtta steg "
            End If
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(116, i)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antal_uppfyller_stigande
            ' The removed count and percent below are both taken from the same pre-filter count,
            ' so kept and removed together make up that count.
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antal_uppfyller_stigande / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antal_uppfyller_stigande
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antal_uppfyller_stigande) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antal_uppfyller_stigande / antalet_kombinationer_grundram_fast)) / 100
            ' This count now bounds the row loop of the next filter.
            antalet_kombinationer_utgangsram = antal_uppfyller_stigande
            My.Application.DoEvents()
nasta_fall4450:
        Next
    End Sub

    ''' <summary>
    ''' Seven-step version: it filters the surviving rows through the active filters in group 115
    ''' and counts runs of exactly seven strict rises or falls.
    ''' </summary>
    Sub Kontrollera_antal_stigande_sjulingar()
        Const Max_spelobjekt As Byte = 13
        Dim kontinuerliga(Max_spelobjekt) As Byte
        Dim i As Single
        Dim k As Single
        Dim j As Byte
        Dim stigande_raknare As Integer
        Dim antal_uppfyller_stigande As Single
        Dim antal_sant_stigande As Single

        For i = 1 To antal_tvingat(115)
            antal_uppfyller_stigande = 0
            ' Skips any filter that finns_rad rejects, with no grid row written for it.
            If finns_rad(aktivt_tvingatfilter(115, i)) = False Then
                GoTo nasta_fall4451
            End If
            For w = 1 To antalet_kombinationer_utgangsram
                stigande_raknare = 0
                For k = 1 To spelobjekt
                    antal_sant_stigande = 0
                    ' Positions the row cannot be ranked at stay at 250, and no run can pass
                    ' through them.
                    kontinuerliga(k) = 250
                    If utgangssystem(aktivt_tvingatfilter(115, i), k, 1) And Mid(filtreradenkelrad_usystem(w), k, 1) = "1" Then kontinuerliga(k) = Val(stigande_utgangsram(aktivt_tvingatfilter(115, i), 1, k))
                    If utgangssystem(aktivt_tvingatfilter(115, i), k, 2) And Mid(filtreradenkelrad_usystem(w), k, 1) = "2" Then kontinuerliga(k) = Val(stigande_utgangsram(aktivt_tvingatfilter(115, i), 2, k))
                    If utgangssystem(aktivt_tvingatfilter(115, i), k, 3) And Mid(filtreradenkelrad_usystem(w), k, 1) = "3" Then kontinuerliga(k) = Val(stigande_utgangsram(aktivt_tvingatfilter(115, i), 3, k))
                Next
                ' The direction flag for step length 7 decides whether rises or falls are counted.
                If stigande(aktivt_tvingatfilter(115, i), 7) = True Then
                    For j = 1 To spelobjekt - 1
                        If kontinuerliga(j) = 250 Or kontinuerliga(j + 1) = 250 Then
                            ' Exactly seven steps, meaning eight positions, must have been reached
                            ' when the sentinel appears.
                            If stigande_raknare = 7 Then antal_sant_stigande += 1
                            stigande_raknare = 0
                        ElseIf kontinuerliga(j) < kontinuerliga(j + 1) Then
                            stigande_raknare += 1
                        Else
                            ' Example: values 1 to 8 at positions 1 to 8, then 3 at position 9.
                            ' The counter reaches 7 and the break at pair (8,9) tallies 1.
                            If stigande_raknare = 7 Then antal_sant_stigande += 1
                            stigande_raknare = 0
                        End If
                    Next
                Else
                    ' Falling mirror: each strictly lower next value adds a step, and anything
                    ' else closes the run.
                    For j = 1 To spelobjekt - 1
                        If kontinuerliga(j) = 250 Or kontinuerliga(j + 1) = 250 Then
                            If stigande_raknare = 7 Then antal_sant_stigande += 1
                            stigande_raknare = 0
                        ElseIf kontinuerliga(j) > kontinuerliga(j + 1) Then
                            stigande_raknare += 1
                        Else
                            If stigande_raknare = 7 Then antal_sant_stigande += 1
                            stigande_raknare = 0
                        End If
                    Next
                End If
                If stigande_raknare = 7 Then antal_sant_stigande += 1
                ' The keep decision gets the tally for step length 7.
                If e_tecken_stigandeval(aktivt_tvingatfilter(115, i), 7, antal_sant_stigande) = True Then
                    antal_uppfyller_stigande += 1
                    filtreradenkelrad_usystem(antal_uppfyller_stigande) = filtreradenkelrad_usystem(w)
                End If
            Next
            testade_utgangsrader += 1
            ' Truncated to two decimals, like the grid percentages.
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / (totalt_antal_utgangsfilter)) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter += 1
            If stigande(aktivt_tvingatfilter(115, i), 7) = True Then
                DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Stigande sju steg "
            End If
            If stigande(aktivt_tvingatfilter(115, i), 7) = False Then
                DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Fallande sju steg "
            End If
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(115, i)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antal_uppfyller_stigande
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antal_uppfyller_stigande / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antal_uppfyller_stigande
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antal_uppfyller_stigande) / antalet_kombinationer_utgangsram) / 100
            ' Kept share of the fixed base count, which the filters do not change.
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antal_uppfyller_stigande / antalet_kombinationer_grundram_fast)) / 100
            ' Hands the narrowed row count on to whatever filtering runs next.
            antalet_kombinationer_utgangsram = antal_uppfyller_stigande
            My.Application.DoEvents()
nasta_fall4451:
        Next
    End Sub

End Class
