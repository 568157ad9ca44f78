Partial Public Class Form17
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Decides whether the active single row passes this group's filter on runs of exactly eleven
    ''' consecutive steps in one direction. The only result is grupp_true, which ends as 1 for a
    ''' pass and 0 for a fail.
    ''' </summary>
    Sub Kontrollera_grupp_stigande_elvingar()
        ' Index 0 is never used. Slots 1 to spelobjekt hold one value per match, so spelobjekt
        ' must not exceed 30.
        Dim nodtagning(30) As Byte
        ' typ is the length, in steps, of the run that is still open. A step is one adjacent pair
        ' of matches whose values move in the chosen direction.
        Dim typ As Integer
        Dim raknare As Integer
        ' falsktal counts the runs that end with exactly eleven steps.
        Dim falsktal As Single
        Dim spelrad As Single
        typ = 0

        ' Cleared first, so every path that does not pass leaves the group failed.
        grupp_true = 0
        For spelrad = 1 To spelobjekt
            ' 250 marks a match with no usable value. It is set before the three checks, so the
            ' mark stays when the row's sign is not enabled in utgangssystem, or when the position
            ' lies past the end of aktiv_enkelrad_grupp (Mid then returns an empty string).
            nodtagning(spelrad) = 250
            ' At most one of the three lines can fire per match, since the row holds a single
            ' character at that position. The value read from stigande_utgangsram is converted
            ' into a Byte, so it must lie in 0 to 255.
            If utgangssystem(aktivgrupprad, spelrad, 1) And (Mid(aktiv_enkelrad_grupp, spelrad, 1) = "1") Then nodtagning(spelrad) = Val(stigande_utgangsram(aktivgrupprad, 1, spelrad))
            If utgangssystem(aktivgrupprad, spelrad, 2) And (Mid(aktiv_enkelrad_grupp, spelrad, 1) = "2") Then nodtagning(spelrad) = Val(stigande_utgangsram(aktivgrupprad, 2, spelrad))
            If utgangssystem(aktivgrupprad, spelrad, 3) And (Mid(aktiv_enkelrad_grupp, spelrad, 1) = "3") Then nodtagning(spelrad) = Val(stigande_utgangsram(aktivgrupprad, 3, spelrad))
        Next spelrad

        falsktal = 0

        ' stigande chooses the direction for this run length: true counts strictly rising steps,
        ' false counts strictly falling ones.
        If stigande(aktivgrupprad, 11) Then
            For raknare = 1 To spelobjekt - 1
                ' A missing value on either side of the pair ends any open run, so a run never
                ' spans a match without a value.
                If (nodtagning(raknare) = 250) Or (nodtagning(raknare + 1) = 250) Then

                    ' A run is tallied only at the moment it ends, and only if it has exactly
                    ' eleven steps. A twelve-step run has already passed eleven and is not
                    ' counted, and neither is its eleven-step prefix.
                    If typ = 11 Then falsktal = falsktal + 1
                    typ = 0
                Else
                    ' Equal values break the run in the same way as a drop.
                    If nodtagning(raknare) < nodtagning(raknare + 1) Then
                        typ = typ + 1
                    Else
                        If typ = 11 Then falsktal = falsktal + 1
                        typ = 0
                    End If
                End If
            Next

        Else
            ' Same tally rules as the rising loop, with the comparison reversed.
            For raknare = 1 To spelobjekt - 1
                If (nodtagning(raknare) = 250) Or (nodtagning(raknare + 1) = 250) Then
                    If typ = 11 Then falsktal = falsktal + 1
                    typ = 0

                Else
                    If nodtagning(raknare) > nodtagning(raknare + 1) Then
                        typ = typ + 1
                    Else
                        If typ = 11 Then falsktal = falsktal + 1
                        typ = 0
                    End If
                End If
            Next
        End If

        ' A run still open at the last match has no breaking pair after it, so it is closed here.
        ' Without this, a run ending on the final match would never be counted.
        If typ = 11 Then falsktal = falsktal + 1

        ' The group row, the run length and the tally go to e_tecken_stigandeval, whose answer
        ' alone decides the pass.
        If e_tecken_stigandeval(aktivgrupprad, 11, falsktal) Then grupp_true = 1

        ' Lets the form process pending messages, keeping the window responsive while many rows
        ' are checked.
        My.Application.DoEvents()
    End Sub



    ''' <summary>
    ''' Same check as the eleven-step version, but it counts runs of exactly ten steps, that is,
    ''' eleven consecutive matches.
    ''' </summary>
    Sub Kontrollera_grupp_stigande_tiolingar()
        Dim nodtagning(30) As Byte
        Dim typ As Integer
        Dim raknare As Integer
        Dim falsktal As Single
        Dim spelrad As Single
        typ = 0

        grupp_true = 0
        For spelrad = 1 To spelobjekt
            nodtagning(spelrad) = 250
            If utgangssystem(aktivgrupprad, spelrad, 1) And (Mid(aktiv_enkelrad_grupp, spelrad, 1) = "1") Then nodtagning(spelrad) = Val(stigande_utgangsram(aktivgrupprad, 1, spelrad))
            If utgangssystem(aktivgrupprad, spelrad, 2) And (Mid(aktiv_enkelrad_grupp, spelrad, 1) = "2") Then nodtagning(spelrad) = Val(stigande_utgangsram(aktivgrupprad, 2, spelrad))
            If utgangssystem(aktivgrupprad, spelrad, 3) And (Mid(aktiv_enkelrad_grupp, spelrad, 1) = "3") Then nodtagning(spelrad) = Val(stigande_utgangsram(aktivgrupprad, 3, spelrad))
        Next spelrad

        falsktal = 0

        ' Example: values 1 to 11 on matches 1 to 11 and 250 on match 12. Pairs 1–2 through 10–11
        ' raise typ to 10, then pair 11–12 meets the missing value and adds one to falsktal.
        If stigande(aktivgrupprad, 10) Then
            For raknare = 1 To spelobjekt - 1
                If (nodtagning(raknare) = 250) Or (nodtagning(raknare + 1) = 250) Then

                    If typ = 10 Then falsktal = falsktal + 1
                    typ = 0
                Else
                    If nodtagning(raknare) < nodtagning(raknare + 1) Then
                        typ = typ + 1
                    Else
                        If typ = 10 Then falsktal = falsktal + 1
                        typ = 0
                    End If
                End If
            Next

        Else
            For raknare = 1 To spelobjekt - 1
                ' A missing value closes a falling run exactly as it closes a rising one.
                If (nodtagning(raknare) = 250) Or (nodtagning(raknare + 1) = 250) Then
                    If typ = 10 Then falsktal = falsktal + 1
                    typ = 0

                Else
                    If nodtagning(raknare) > nodtagning(raknare + 1) Then
                        typ = typ + 1
                    Else
                        If typ = 10 Then falsktal = falsktal + 1
                        typ = 0
                    End If
                End If
            Next
        End If

        ' Catches a ten-step run that reaches the last match; typ still holds its length because
        ' no pair followed.
        If typ = 10 Then falsktal = falsktal + 1

        ' The run length passed here must match the one tested in the loops, so
        ' e_tecken_stigandeval judges the ten-step tally.
        If e_tecken_stigandeval(aktivgrupprad, 10, falsktal) Then grupp_true = 1

        My.Application.DoEvents()
    End Sub


    ''' <summary>
    ''' Counts runs of exactly nine steps (ten matches) in the direction chosen for length 9, then
    ''' asks whether that count is allowed.
    ''' </summary>
    Sub Kontrollera_grupp_stigande_niolingar()
        Dim nodtagning(30) As Byte
        Dim typ As Integer
        Dim raknare As Integer
        Dim falsktal As Single
        Dim spelrad As Single
        typ = 0

        grupp_true = 0
        For spelrad = 1 To spelobjekt
            nodtagning(spelrad) = 250
            If utgangssystem(aktivgrupprad, spelrad, 1) And (Mid(aktiv_enkelrad_grupp, spelrad, 1) = "1") Then nodtagning(spelrad) = Val(stigande_utgangsram(aktivgrupprad, 1, spelrad))
            If utgangssystem(aktivgrupprad, spelrad, 2) And (Mid(aktiv_enkelrad_grupp, spelrad, 1) = "2") Then nodtagning(spelrad) = Val(stigande_utgangsram(aktivgrupprad, 2, spelrad))
            If utgangssystem(aktivgrupprad, spelrad, 3) And (Mid(aktiv_enkelrad_grupp, spelrad, 1) = "3") Then nodtagning(spelrad) = Val(stigande_utgangsram(aktivgrupprad, 3, spelrad))
        Next spelrad

        falsktal = 0

        ' Example, falling: 90, 80, 70, 60, 50, 40, 30, 20, 10, 10. Nine falling steps bring typ
        ' to 9. The equal pair 10–10 then closes the run, and falsktal becomes 1.
        If stigande(aktivgrupprad, 9) Then
            For raknare = 1 To spelobjekt - 1
                If (nodtagning(raknare) = 250) Or (nodtagning(raknare + 1) = 250) Then

                    If typ = 9 Then falsktal = falsktal + 1
                    typ = 0
                Else
                    If nodtagning(raknare) < nodtagning(raknare + 1) Then
                        typ = typ + 1
                    Else
                        If typ = 9 Then falsktal = falsktal + 1
                        typ = 0
                    End If
                End If
            Next

        Else
            For raknare = 1 To spelobjekt - 1
                ' Either value being 250 is enough to close the run; the other value is not
                ' compared.
                If (nodtagning(raknare) = 250) Or (nodtagning(raknare + 1) = 250) Then
                    If typ = 9 Then falsktal = falsktal + 1
                    typ = 0

                Else
                    If nodtagning(raknare) > nodtagning(raknare + 1) Then
                        typ = typ + 1
                    Else
                        If typ = 9 Then falsktal = falsktal + 1
                        typ = 0
                    End If
                End If
            Next
        End If

        ' Closes a run that is still open after the last pair.
        If typ = 9 Then falsktal = falsktal + 1

        ' falsktal may be 0 here when no nine-step run exists, and e_tecken_stigandeval decides
        ' whether zero is acceptable.
        If e_tecken_stigandeval(aktivgrupprad, 9, falsktal) Then grupp_true = 1

        My.Application.DoEvents()
    End Sub


    ''' <summary>
    ''' Counts runs of exactly eight steps, that is, nine matches, and passes the tally on for the
    ''' group decision.
    ''' </summary>
    Sub Kontrollera_grupp_stigande_attlingar()
        Dim nodtagning(30) As Byte
        Dim typ As Integer
        Dim raknare As Integer
        Dim falsktal As Single
        Dim spelrad As Single
        typ = 0

        grupp_true = 0
        For spelrad = 1 To spelobjekt
            nodtagning(spelrad) = 250
            If utgangssystem(aktivgrupprad, spelrad, 1) And (Mid(aktiv_enkelrad_grupp, spelrad, 1) = "1") Then nodtagning(spelrad) = Val(stigande_utgangsram(aktivgrupprad, 1, spelrad))
            If utgangssystem(aktivgrupprad, spelrad, 2) And (Mid(aktiv_enkelrad_grupp, spelrad, 1) = "2") Then nodtagning(spelrad) = Val(stigande_utgangsram(aktivgrupprad, 2, spelrad))
            If utgangssystem(aktivgrupprad, spelrad, 3) And (Mid(aktiv_enkelrad_grupp, spelrad, 1) = "3") Then nodtagning(spelrad) = Val(stigande_utgangsram(aktivgrupprad, 3, spelrad))
        Next spelrad

        falsktal = 0

        ' Example with 13 matches: rising on 1 to 9, a drop from 9 to 10, then rising from 10 to
        ' 13. The first run closes at pair 9–10 with typ 8 and is counted. The second ends with
        ' typ 3 after the loop and is not.
        If stigande(aktivgrupprad, 8) Then
            For raknare = 1 To spelobjekt - 1
                If (nodtagning(raknare) = 250) Or (nodtagning(raknare + 1) = 250) Then

                    If typ = 8 Then falsktal = falsktal + 1
                    typ = 0
                Else
                    If nodtagning(raknare) < nodtagning(raknare + 1) Then
                        typ = typ + 1
                    Else
                        If typ = 8 Then falsktal = falsktal + 1
                        typ = 0
                    End If
                End If
            Next

        Else
            For raknare = 1 To spelobjekt - 1
                ' Runs separated by a missing value are counted separately and are never joined.
                If (nodtagning(raknare) = 250) Or (nodtagning(raknare + 1) = 250) Then
                    If typ = 8 Then falsktal = falsktal + 1
                    typ = 0

                Else
                    If nodtagning(raknare) > nodtagning(raknare + 1) Then
                        typ = typ + 1
                    Else
                        If typ = 8 Then falsktal = falsktal + 1
                        typ = 0
                    End If
                End If
            Next
        End If

        ' Tallies an eight-step run that ends exactly on the last match.
        If typ = 8 Then falsktal = falsktal + 1

        ' The tally is a plain count of exact-length runs, so two separate eight-step runs give 2.
        If e_tecken_stigandeval(aktivgrupprad, 8, falsktal) Then grupp_true = 1

        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Counts runs of exactly seven steps, that is, eight matches, in the direction stigande sets
    ''' for length 7.
    ''' </summary>
    Sub Kontrollera_grupp_stigande_sjulingar()
        Dim nodtagning(30) As Byte
        Dim typ As Integer
        Dim raknare As Integer
        Dim falsktal As Single
        Dim spelrad As Single
        typ = 0

        grupp_true = 0
        For spelrad = 1 To spelobjekt
            nodtagning(spelrad) = 250
            If utgangssystem(aktivgrupprad, spelrad, 1) And (Mid(aktiv_enkelrad_grupp, spelrad, 1) = "1") Then nodtagning(spelrad) = Val(stigande_utgangsram(aktivgrupprad, 1, spelrad))
            If utgangssystem(aktivgrupprad, spelrad, 2) And (Mid(aktiv_enkelrad_grupp, spelrad, 1) = "2") Then nodtagning(spelrad) = Val(stigande_utgangsram(aktivgrupprad, 2, spelrad))
            If utgangssystem(aktivgrupprad, spelrad, 3) And (Mid(aktiv_enkelrad_grupp, spelrad, 1) = "3") Then nodtagning(spelrad) = Val(stigande_utgangsram(aktivgrupprad, 3, spelrad))
        Next spelrad

        falsktal = 0

        ' Example: 2, 4, 6, 8, 10, 12, 14, 16 followed by 16. Seven rising steps give typ 7. The
        ' equal pair 16–16 closes the run and adds one.
        If stigande(aktivgrupprad, 7) Then
            For raknare = 1 To spelobjekt - 1
                If (nodtagning(raknare) = 250) Or (nodtagning(raknare + 1) = 250) Then

                    If typ = 7 Then falsktal = falsktal + 1
                    typ = 0
                Else
                    If nodtagning(raknare) < nodtagning(raknare + 1) Then
                        typ = typ + 1
                    Else
                        If typ = 7 Then falsktal = falsktal + 1
                        typ = 0
                    End If
                End If
            Next

        Else
            For raknare = 1 To spelobjekt - 1
                ' With spelobjekt at 1 or below this loop does not run, so typ stays 0 and the
                ' tally stays 0.
                If (nodtagning(raknare) = 250) Or (nodtagning(raknare + 1) = 250) Then
                    If typ = 7 Then falsktal = falsktal + 1
                    typ = 0

                Else
                    If nodtagning(raknare) > nodtagning(raknare + 1) Then
                        typ = typ + 1
                    Else
                        If typ = 7 Then falsktal = falsktal + 1
                        typ = 0
                    End If
                End If
            Next
        End If

        ' Needed for a seven-step run whose last value sits on the last match.
        If typ = 7 Then falsktal = falsktal + 1

        ' The pass depends only on the seven-step tally and the group row.
        If e_tecken_stigandeval(aktivgrupprad, 7, falsktal) Then grupp_true = 1

        My.Application.DoEvents()
    End Sub


    ''' <summary>
    ''' Counts runs of exactly six steps, that is, seven matches, and sets grupp_true from the
    ''' allowed counts.
    ''' </summary>
    Sub Kontrollera_grupp_stigande_sexlingar()
        Dim nodtagning(30) As Byte
        Dim typ As Integer
        Dim raknare As Integer
        Dim falsktal As Single
        Dim spelrad As Single
        typ = 0

        grupp_true = 0
        For spelrad = 1 To spelobjekt
            nodtagning(spelrad) = 250
            If utgangssystem(aktivgrupprad, spelrad, 1) And (Mid(aktiv_enkelrad_grupp, spelrad, 1) = "1") Then nodtagning(spelrad) = Val(stigande_utgangsram(aktivgrupprad, 1, spelrad))
            If utgangssystem(aktivgrupprad, spelrad, 2) And (Mid(aktiv_enkelrad_grupp, spelrad, 1) = "2") Then nodtagning(spelrad) = Val(stigande_utgangsram(aktivgrupprad, 2, spelrad))
            If utgangssystem(aktivgrupprad, spelrad, 3) And (Mid(aktiv_enkelrad_grupp, spelrad, 1) = "3") Then nodtagning(spelrad) = Val(stigande_utgangsram(aktivgrupprad, 3, spelrad))
        Next spelrad

        falsktal = 0

        ' Example, falling: 60, 50, 40, 30, 20, 10, 5 on the last seven matches. Six falling steps
        ' leave typ at 6 when the loop ends, so only the check after the loops counts this run.
        If stigande(aktivgrupprad, 6) Then
            For raknare = 1 To spelobjekt - 1
                If (nodtagning(raknare) = 250) Or (nodtagning(raknare + 1) = 250) Then

                    If typ = 6 Then falsktal = falsktal + 1
                    typ = 0
                Else
                    If nodtagning(raknare) < nodtagning(raknare + 1) Then
                        typ = typ + 1
                    Else
                        If typ = 6 Then falsktal = falsktal + 1
                        typ = 0
                    End If
                End If
            Next

        Else
            For raknare = 1 To spelobjekt - 1
                ' Breaking on a missing value keeps a sign the group does not allow from linking
                ' two partial runs.
                If (nodtagning(raknare) = 250) Or (nodtagning(raknare + 1) = 250) Then
                    If typ = 6 Then falsktal = falsktal + 1
                    typ = 0

                Else
                    If nodtagning(raknare) > nodtagning(raknare + 1) Then
                        typ = typ + 1
                    Else
                        If typ = 6 Then falsktal = falsktal + 1
                        typ = 0
                    End If
                End If
            Next
        End If

        ' Counts a six-step run that lasts to the final match, as in the example above.
        If typ = 6 Then falsktal = falsktal + 1

        ' falsktal is passed with length 6 so the allowed counts for six-step runs apply.
        If e_tecken_stigandeval(aktivgrupprad, 6, falsktal) Then grupp_true = 1

        My.Application.DoEvents()
    End Sub


    ''' <summary>
    ''' Counts runs of exactly five steps, that is, six matches, in the direction chosen for length
    ''' 5.
    ''' </summary>
    Sub Kontrollera_grupp_stigande_femlingar()
        Dim nodtagning(30) As Byte
        Dim typ As Integer
        Dim raknare As Integer
        Dim falsktal As Single
        Dim spelrad As Single
        typ = 0

        grupp_true = 0
        For spelrad = 1 To spelobjekt
            nodtagning(spelrad) = 250
            If utgangssystem(aktivgrupprad, spelrad, 1) And (Mid(aktiv_enkelrad_grupp, spelrad, 1) = "1") Then nodtagning(spelrad) = Val(stigande_utgangsram(aktivgrupprad, 1, spelrad))
            If utgangssystem(aktivgrupprad, spelrad, 2) And (Mid(aktiv_enkelrad_grupp, spelrad, 1) = "2") Then nodtagning(spelrad) = Val(stigande_utgangsram(aktivgrupprad, 2, spelrad))
            If utgangssystem(aktivgrupprad, spelrad, 3) And (Mid(aktiv_enkelrad_grupp, spelrad, 1) = "3") Then nodtagning(spelrad) = Val(stigande_utgangsram(aktivgrupprad, 3, spelrad))
        Next spelrad

        falsktal = 0

        ' Example: a six-step rising run passes through typ 5 and on to 6 before it breaks. The
        ' break therefore sees 6, and nothing is added; longer runs never count toward shorter
        ' lengths.
        If stigande(aktivgrupprad, 5) Then
            For raknare = 1 To spelobjekt - 1
                If (nodtagning(raknare) = 250) Or (nodtagning(raknare + 1) = 250) Then

                    If typ = 5 Then falsktal = falsktal + 1
                    typ = 0
                Else
                    If nodtagning(raknare) < nodtagning(raknare + 1) Then
                        typ = typ + 1
                    Else
                        If typ = 5 Then falsktal = falsktal + 1
                        typ = 0
                    End If
                End If
            Next

        Else
            For raknare = 1 To spelobjekt - 1
                ' Any pair touching a match without a value resets typ, even in the middle of a
                ' long run.
                If (nodtagning(raknare) = 250) Or (nodtagning(raknare + 1) = 250) Then
                    If typ = 5 Then falsktal = falsktal + 1
                    typ = 0

                Else
                    If nodtagning(raknare) > nodtagning(raknare + 1) Then
                        typ = typ + 1
                    Else
                        If typ = 5 Then falsktal = falsktal + 1
                        typ = 0
                    End If
                End If
            Next
        End If

        ' Closes a five-step run at the end of the row.
        If typ = 5 Then falsktal = falsktal + 1

        ' With length 5, e_tecken_stigandeval decides whether the tally of exact five-step runs is
        ' allowed.
        If e_tecken_stigandeval(aktivgrupprad, 5, falsktal) Then grupp_true = 1

        My.Application.DoEvents()
    End Sub


    ''' <summary>
    ''' Counts runs of exactly four steps, that is, five matches, the shortest length checked in
    ''' this form, and reports the decision through grupp_true.
    ''' </summary>
    Sub Kontrollera_grupp_stigande_fyrlingar()
        Dim nodtagning(30) As Byte
        Dim typ As Integer
        Dim raknare As Integer
        Dim falsktal As Single
        Dim spelrad As Single
        typ = 0

        grupp_true = 0
        For spelrad = 1 To spelobjekt
            nodtagning(spelrad) = 250
            If utgangssystem(aktivgrupprad, spelrad, 1) And (Mid(aktiv_enkelrad_grupp, spelrad, 1) = "1") Then nodtagning(spelrad) = Val(stigande_utgangsram(aktivgrupprad, 1, spelrad))
            If utgangssystem(aktivgrupprad, spelrad, 2) And (Mid(aktiv_enkelrad_grupp, spelrad, 1) = "2") Then nodtagning(spelrad) = Val(stigande_utgangsram(aktivgrupprad, 2, spelrad))
            If utgangssystem(aktivgrupprad, spelrad, 3) And (Mid(aktiv_enkelrad_grupp, spelrad, 1) = "3") Then nodtagning(spelrad) = Val(stigande_utgangsram(aktivgrupprad, 3, spelrad))
        Next spelrad

        falsktal = 0

        ' Example: 1, 3, 5, 7, 9, then 2. Four rising steps give typ 4. The drop from 9 to 2
        ' closes the run, and falsktal becomes 1.
        If stigande(aktivgrupprad, 4) Then
            For raknare = 1 To spelobjekt - 1
                If (nodtagning(raknare) = 250) Or (nodtagning(raknare + 1) = 250) Then

                    If typ = 4 Then falsktal = falsktal + 1
                    typ = 0
                Else
                    If nodtagning(raknare) < nodtagning(raknare + 1) Then
                        typ = typ + 1
                    Else
                        If typ = 4 Then falsktal = falsktal + 1
                        typ = 0
                    End If
                End If
            Next

        Else
            For raknare = 1 To spelobjekt - 1
                ' Matches whose sign is not in the active row break runs in both directions.
                If (nodtagning(raknare) = 250) Or (nodtagning(raknare + 1) = 250) Then
                    If typ = 4 Then falsktal = falsktal + 1
                    typ = 0

                Else
                    If nodtagning(raknare) > nodtagning(raknare + 1) Then
                        typ = typ + 1
                    Else
                        If typ = 4 Then falsktal = falsktal + 1
                        typ = 0
                    End If
                End If
            Next
        End If

        ' Counts a four-step run that closes on the last match.
        If typ = 4 Then falsktal = falsktal + 1

        ' grupp_true becomes 1 only if e_tecken_stigandeval accepts the four-step tally; otherwise
        ' it keeps the 0 set at the start.
        If e_tecken_stigandeval(aktivgrupprad, 4, falsktal) Then grupp_true = 1

        ' Yields to the message loop after each row check.
        My.Application.DoEvents()
    End Sub

End Class
