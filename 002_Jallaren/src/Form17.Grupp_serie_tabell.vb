Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets grupp_true to 1 when the number of runs of exactly eleven marked positions in the
    ''' active row is a count the user allowed for aktivgrupprad, and otherwise leaves it at 0. It
    ''' turns each position from 1 to spelobjekt into a mark character and then counts one pattern
    ''' in the resulting string. The ten sibling methods below build the string the same way and
    ''' differ only in pattern length and in which allowance table they check.
    ''' </summary>
    Sub Kontrollera_grupp_elvingar_serie_tabell()

        ' Reset first so that a pass from an earlier row or an earlier check never carries over;
        ' only the final allowance test can raise it.
        grupp_true = 0

        ' The leading dash is a left boundary, so a run that starts at position 1 still has a dash
        ' before it and can match the pattern.
        Dim sträng As String = "-"
        ' Starts at zero, is added to once, and is then used as the column index into the
        ' allowance table.
        Dim sträng_antal As Byte = 0

        For x As Integer = 1 To spelobjekt

            ' Each of the three tests handles one outcome sign: the character of
            ' aktiv_enkelrad_grupp at x picks which one, and Utgangssystem must include that
            ' outcome at x. When no test passes, nothing is appended for x, so the marks for x-1
            ' and x+1 end up next to each other in the string.
            If Mid(aktiv_enkelrad_grupp, x, 1) = "1" And Utgangssystem(aktivgrupprad, x, 1) Then

                ' e_tecken_utgangsram_serie maps an outcome and a position to a table entry, and
                ' e_serie_tabell_val says whether that entry is chosen for this group row. A
                ' chosen entry adds a 1; an unchosen one adds a dash, which breaks any run.
                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 1, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

            If Mid(aktiv_enkelrad_grupp, x, 1) = "2" And Utgangssystem(aktivgrupprad, x, 2) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 2, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

            If Mid(aktiv_enkelrad_grupp, x, 1) = "3" And Utgangssystem(aktivgrupprad, x, 3) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 3, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

        Next

        ' The closing dash gives a run that ends at the last position a right boundary to match
        ' against.
        sträng = sträng & "-"

        ' The dashes on both sides of the pattern make it match only runs of exactly eleven. With
        ' twelve 1s the string is -111111111111-, and the eleventh 1 is followed by another 1
        ' rather than a dash, so a run of twelve gives no match here.
        sträng_antal = sträng_antal + XAPI2000.StrCount(sträng, "-11111111111-")

        ' The count indexes the elvingar allowance table for this group row, and a true entry
        ' means the row passes this check.
        If e_tecken_ratt_utgangsram_serie_elvingar(aktivgrupprad, sträng_antal) Then grupp_true = 1

    End Sub

    ''' <summary>
    ''' Same string build as the elvingar check, but it counts runs of exactly ten marks and tests
    ''' that count against the tiolingar allowance table.
    ''' </summary>
    Sub Kontrollera_grupp_tiolingar_serie_tabell()

        grupp_true = 0

        Dim sträng As String = "-"
        Dim sträng_antal As Byte = 0

        For x As Integer = 1 To spelobjekt

            If Mid(aktiv_enkelrad_grupp, x, 1) = "1" And Utgangssystem(aktivgrupprad, x, 1) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 1, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

            If Mid(aktiv_enkelrad_grupp, x, 1) = "2" And Utgangssystem(aktivgrupprad, x, 2) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 2, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

            If Mid(aktiv_enkelrad_grupp, x, 1) = "3" And Utgangssystem(aktivgrupprad, x, 3) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 3, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

        Next

        sträng = sträng & "-"

        ' Example: marks 1111111111-11 give -1111111111-11-. The ten-run matches, and the trailing
        ' two-run does not.
        sträng_antal = sträng_antal + XAPI2000.StrCount(sträng, "-1111111111-")

        If e_tecken_ratt_utgangsram_serie_tiolingar(aktivgrupprad, sträng_antal) Then grupp_true = 1

    End Sub

    ''' <summary>
    ''' Same string build, counting runs of exactly nine marks and testing the count against the
    ''' niolingar allowance table.
    ''' </summary>
    Sub Kontrollera_grupp_niolingar_serie_tabell()

        grupp_true = 0

        Dim sträng As String = "-"
        Dim sträng_antal As Byte = 0

        For x As Integer = 1 To spelobjekt

            If Mid(aktiv_enkelrad_grupp, x, 1) = "1" And Utgangssystem(aktivgrupprad, x, 1) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 1, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

            If Mid(aktiv_enkelrad_grupp, x, 1) = "2" And Utgangssystem(aktivgrupprad, x, 2) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 2, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

            If Mid(aktiv_enkelrad_grupp, x, 1) = "3" And Utgangssystem(aktivgrupprad, x, 3) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 3, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

        Next

        sträng = sträng & "-"

        ' Example: -111111111-1- holds one nine-run. The lone mark after it is left to the singlar
        ' check.
        sträng_antal = sträng_antal + XAPI2000.StrCount(sträng, "-111111111-")

        If e_tecken_ratt_utgangsram_serie_niolingar(aktivgrupprad, sträng_antal) Then grupp_true = 1

    End Sub

    ''' <summary>
    ''' Same string build, counting runs of exactly eight marks and testing the count against the
    ''' attlingar allowance table.
    ''' </summary>
    Sub Kontrollera_grupp_attlingar_serie_tabell()

        grupp_true = 0

        Dim sträng As String = "-"
        Dim sträng_antal As Byte = 0

        For x As Integer = 1 To spelobjekt

            If Mid(aktiv_enkelrad_grupp, x, 1) = "1" And Utgangssystem(aktivgrupprad, x, 1) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 1, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

            If Mid(aktiv_enkelrad_grupp, x, 1) = "2" And Utgangssystem(aktivgrupprad, x, 2) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 2, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

            If Mid(aktiv_enkelrad_grupp, x, 1) = "3" And Utgangssystem(aktivgrupprad, x, 3) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 3, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

        Next

        sträng = sträng & "-"

        ' Example: -111111111- is a nine-run and gives no match for eight, because its eighth 1 is
        ' followed by another 1.
        sträng_antal = sträng_antal + XAPI2000.StrCount(sträng, "-11111111-")

        If e_tecken_ratt_utgangsram_serie_attlingar(aktivgrupprad, sträng_antal) Then grupp_true = 1

    End Sub

    ''' <summary>
    ''' Same string build, counting runs of exactly seven marks and testing the count against the
    ''' sjulingar allowance table.
    ''' </summary>
    Sub Kontrollera_grupp_sjulingar_serie_tabell()

        grupp_true = 0

        Dim sträng As String = "-"
        Dim sträng_antal As Byte = 0

        For x As Integer = 1 To spelobjekt

            If Mid(aktiv_enkelrad_grupp, x, 1) = "1" And Utgangssystem(aktivgrupprad, x, 1) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 1, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

            If Mid(aktiv_enkelrad_grupp, x, 1) = "2" And Utgangssystem(aktivgrupprad, x, 2) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 2, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

            If Mid(aktiv_enkelrad_grupp, x, 1) = "3" And Utgangssystem(aktivgrupprad, x, 3) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 3, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

        Next

        sträng = sträng & "-"

        ' Example: -1111111-11- holds one seven-run. The two-run after it does not affect this
        ' count.
        sträng_antal = sträng_antal + XAPI2000.StrCount(sträng, "-1111111-")

        If e_tecken_ratt_utgangsram_serie_sjulingar(aktivgrupprad, sträng_antal) Then grupp_true = 1

    End Sub

    ''' <summary>
    ''' Same string build, counting runs of exactly six marks and testing the count against the
    ''' sexlingar allowance table.
    ''' </summary>
    Sub Kontrollera_grupp_sexlingar_serie_tabell()

        grupp_true = 0

        Dim sträng As String = "-"
        Dim sträng_antal As Byte = 0

        For x As Integer = 1 To spelobjekt

            If Mid(aktiv_enkelrad_grupp, x, 1) = "1" And Utgangssystem(aktivgrupprad, x, 1) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 1, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

            If Mid(aktiv_enkelrad_grupp, x, 1) = "2" And Utgangssystem(aktivgrupprad, x, 2) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 2, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

            If Mid(aktiv_enkelrad_grupp, x, 1) = "3" And Utgangssystem(aktivgrupprad, x, 3) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 3, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

        Next

        sträng = sträng & "-"

        ' Example: -111111- at the very start of the row still matches, thanks to the leading
        ' sentinel dash.
        sträng_antal = sträng_antal + XAPI2000.StrCount(sträng, "-111111-")

        If e_tecken_ratt_utgangsram_serie_sexlingar(aktivgrupprad, sträng_antal) Then grupp_true = 1

    End Sub

    ''' <summary>
    ''' Same string build, counting runs of exactly five marks and testing the count against the
    ''' femlingar allowance table.
    ''' </summary>
    Sub Kontrollera_grupp_femlingar_serie_tabell()

        grupp_true = 0

        Dim sträng As String = "-"
        Dim sträng_antal As Byte = 0

        For x As Integer = 1 To spelobjekt

            If Mid(aktiv_enkelrad_grupp, x, 1) = "1" And Utgangssystem(aktivgrupprad, x, 1) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 1, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

            If Mid(aktiv_enkelrad_grupp, x, 1) = "2" And Utgangssystem(aktivgrupprad, x, 2) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 2, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

            If Mid(aktiv_enkelrad_grupp, x, 1) = "3" And Utgangssystem(aktivgrupprad, x, 3) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 3, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

        Next

        sträng = sträng & "-"

        ' Example: a row whose last five positions are all marked ends in -11111-, and the
        ' trailing sentinel dash lets it match.
        sträng_antal = sträng_antal + XAPI2000.StrCount(sträng, "-11111-")

        If e_tecken_ratt_utgangsram_serie_femlingar(aktivgrupprad, sträng_antal) Then grupp_true = 1

    End Sub

    ''' <summary>
    ''' Same string build, counting runs of exactly four marks and testing the count against the
    ''' fyrlingar allowance table.
    ''' </summary>
    Sub Kontrollera_grupp_fyrlingar_serie_tabell()

        grupp_true = 0

        Dim sträng As String = "-"
        Dim sträng_antal As Byte = 0

        For x As Integer = 1 To spelobjekt

            If Mid(aktiv_enkelrad_grupp, x, 1) = "1" And Utgangssystem(aktivgrupprad, x, 1) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 1, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

            If Mid(aktiv_enkelrad_grupp, x, 1) = "2" And Utgangssystem(aktivgrupprad, x, 2) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 2, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

            If Mid(aktiv_enkelrad_grupp, x, 1) = "3" And Utgangssystem(aktivgrupprad, x, 3) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 3, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

        Next

        sträng = sträng & "-"

        ' Example: -1111-111- holds one run of four. The three-run beside it is left to the
        ' tripplar check.
        sträng_antal = sträng_antal + XAPI2000.StrCount(sträng, "-1111-")

        If e_tecken_ratt_utgangsram_serie_fyrlingar(aktivgrupprad, sträng_antal) Then grupp_true = 1

    End Sub

    ''' <summary>
    ''' Same string build, counting runs of exactly three marks and testing the count against the
    ''' tripplar allowance table.
    ''' </summary>
    Sub Kontrollera_grupp_tripplar_serie_tabell()

        grupp_true = 0

        Dim sträng As String = "-"
        Dim sträng_antal As Byte = 0

        For x As Integer = 1 To spelobjekt

            If Mid(aktiv_enkelrad_grupp, x, 1) = "1" And Utgangssystem(aktivgrupprad, x, 1) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 1, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

            If Mid(aktiv_enkelrad_grupp, x, 1) = "2" And Utgangssystem(aktivgrupprad, x, 2) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 2, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

            If Mid(aktiv_enkelrad_grupp, x, 1) = "3" And Utgangssystem(aktivgrupprad, x, 3) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 3, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

        Next

        sträng = sträng & "-"

        ' Example: -1111- holds no match for three, because the pattern needs a dash right after
        ' the third 1.
        sträng_antal = sträng_antal + XAPI2000.StrCount(sträng, "-111-")

        If e_tecken_ratt_utgangsram_serie_tripplar(aktivgrupprad, sträng_antal) Then grupp_true = 1

    End Sub

    ''' <summary>
    ''' Same string build, counting runs of exactly two marks and testing the count against the
    ''' dubbletter allowance table.
    ''' </summary>
    Sub Kontrollera_grupp_dubbletter_serie_tabell()

        grupp_true = 0

        Dim sträng As String = "-"
        Dim sträng_antal As Byte = 0

        For x As Integer = 1 To spelobjekt

            If Mid(aktiv_enkelrad_grupp, x, 1) = "1" And Utgangssystem(aktivgrupprad, x, 1) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 1, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

            If Mid(aktiv_enkelrad_grupp, x, 1) = "2" And Utgangssystem(aktivgrupprad, x, 2) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 2, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

            If Mid(aktiv_enkelrad_grupp, x, 1) = "3" And Utgangssystem(aktivgrupprad, x, 3) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 3, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

        Next

        sträng = sträng & "-"

        ' Example: -11-1-111- has one run of exactly two. The single mark and the three-run need
        ' their own patterns.
        sträng_antal = sträng_antal + XAPI2000.StrCount(sträng, "-11-")

        If e_tecken_ratt_utgangsram_serie_dubbletter(aktivgrupprad, sträng_antal) Then grupp_true = 1

    End Sub

    ''' <summary>
    ''' Same string build, counting isolated single marks and testing the count against the singlar
    ''' allowance table.
    ''' </summary>
    Sub Kontrollera_grupp_singlar_serie_tabell()

        grupp_true = 0

        Dim sträng As String = "-"
        Dim sträng_antal As Byte = 0

        For x As Integer = 1 To spelobjekt

            If Mid(aktiv_enkelrad_grupp, x, 1) = "1" And Utgangssystem(aktivgrupprad, x, 1) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 1, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

            If Mid(aktiv_enkelrad_grupp, x, 1) = "2" And Utgangssystem(aktivgrupprad, x, 2) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 2, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

            If Mid(aktiv_enkelrad_grupp, x, 1) = "3" And Utgangssystem(aktivgrupprad, x, 3) Then

                If e_serie_tabell_val(aktivgrupprad, e_tecken_utgangsram_serie(aktivgrupprad, 3, x)) Then

                    sträng = sträng & "1"

                Else

                    sträng = sträng & "-"

                End If

            End If

        Next

        sträng = sträng & "-"

        ' Example: -1-11- contains one isolated mark. The pair does not match, because a 1 follows
        ' its first mark.
        sträng_antal = sträng_antal + XAPI2000.StrCount(sträng, "-1-")

        If e_tecken_ratt_utgangsram_serie_singlar(aktivgrupprad, sträng_antal) Then grupp_true = 1

    End Sub

    Sub Kontrollera_grupp_stigande_nollor()

    End Sub

    ''' <summary>
    ''' Counts runs of exactly twelve strictly rising steps, or strictly falling steps when stigande
    ''' says so for this group row, through the values of the active row. It then sets grupp_true
    ''' from the stigandeval allowance table and shows the progress bars on Form2 as full.
    ''' </summary>
    Sub Kontrollera_grupp_stigande_tolvingar()

        'Ta fram tolvsiffrorna:

        Dim stignner_antal As Integer = 0

        ' Holds indices 0 to 30, and positions are stored at 1 to spelobjekt, so spelobjekt must
        ' not exceed 30.
        Dim tolvtal(30) As Single

        stignner_antal = 0
        grupp_true = 0

        ' Each position starts at 250, which marks it as having no value. It keeps that value when
        ' its outcome sign is not in Utgangssystem for this group row.
        For x As Single = 1 To spelobjekt

            tolvtal(x) = 250

            ' Val parses the stored text for the chosen outcome and position into a number, and at
            ' most one of the three lines can apply for a given x.
            If Utgangssystem(aktivgrupprad, x, 1) And Mid(aktiv_enkelrad_grupp, x, 1) = "1" Then tolvtal(x) = Val(stigande_utgangsram(aktivgrupprad, 1, x))

            If Utgangssystem(aktivgrupprad, x, 2) And Mid(aktiv_enkelrad_grupp, x, 1) = "2" Then tolvtal(x) = Val(stigande_utgangsram(aktivgrupprad, 2, x))

            If Utgangssystem(aktivgrupprad, x, 3) And Mid(aktiv_enkelrad_grupp, x, 1) = "3" Then tolvtal(x) = Val(stigande_utgangsram(aktivgrupprad, 3, x))

        Next

        ' Despite its name, this counts the completed twelve-step runs and is passed as the count
        ' to the allowance test.
        Dim stignner_sträng_y_koordinat As Single = 0

        ' The direction flag for length 12 picks the comparison. The two loops are otherwise
        ' identical.
        If stigande(aktivgrupprad, 12) Then

            For y As Integer = 1 To spelobjekt - 1

                ' A marker on either side ends the run, because a position without a value cannot
                ' extend it.
                If tolvtal(y) = 250 Or tolvtal(y + 1) = 250 Then

                    ' Only a counter sitting at exactly 12 is recorded. A run of 14 steps passes
                    ' 12 before it breaks and so is not counted.
                    If stignner_antal = 12 Then stignner_sträng_y_koordinat = stignner_sträng_y_koordinat + 1

                    stignner_antal = 0

                Else

                    ' The comparison is strict, so equal neighbours break a run. The counter
                    ' counts steps between neighbours, which means reaching 12 takes 13
                    ' consecutive positions with values.
                    If tolvtal(y) < tolvtal(y + 1) Then

                        stignner_antal = stignner_antal + 1

                    Else

                        If stignner_antal = 12 Then stignner_sträng_y_koordinat = stignner_sträng_y_koordinat + 1

                        stignner_antal = 0

                    End If

                End If

            Next

        Else

            ' Mirror of the rising loop with the comparison reversed, so it counts strictly
            ' falling steps.
            For y As Integer = 1 To spelobjekt - 1

                If tolvtal(y) = 250 Or tolvtal(y + 1) = 250 Then

                    If stignner_antal = 12 Then stignner_sträng_y_koordinat = stignner_sträng_y_koordinat + 1

                    stignner_antal = 0

                Else

                    If tolvtal(y) > tolvtal(y + 1) Then

                        stignner_antal = stignner_antal + 1

                    Else

                        If stignner_antal = 12 Then stignner_sträng_y_koordinat = stignner_sträng_y_koordinat + 1

                        stignner_antal = 0

                    End If

                End If

            Next

        End If

        ' A run that reaches position spelobjekt never meets a break inside the loop, so it is
        ' recorded here. Example: values 1 to 13 in positions 1 to 13 with spelobjekt 13 leave the
        ' counter at 12, and the count becomes 1.
        If stignner_antal = 12 Then stignner_sträng_y_koordinat = stignner_sträng_y_koordinat + 1

        ' The count of twelve-step runs indexes the stigandeval allowance for this group row;
        ' grupp_true stays 0 unless that entry is true.
        If e_tecken_stigandeval(aktivgrupprad, 12, stignner_sträng_y_koordinat) Then grupp_true = 1

        ' Both Form2 progress bars are set to their maximum, so they show as full after this
        ' check.
        Form2.ProgressBar4.Value = Form2.ProgressBar4.Maximum
        Form2.ProgressBar5.Value = Form2.ProgressBar5.Maximum

        ' Lets pending window messages run so that the progress bars repaint before control
        ' returns.
        My.Application.DoEvents()

    End Sub

End Class
