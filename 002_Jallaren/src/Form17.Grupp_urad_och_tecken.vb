Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Marks the active group as met when the number of matched runs that are exactly seven
    ''' positions long is an allowed value. A position matches when the candidate row's sign ("1",
    ''' "2" or "3" in aktiv_enkelrad_grupp) is set in the base system's column 1, 2 or 3 at that
    ''' position. The row becomes a string with X for each match and a dash for each miss, framed by
    ''' dashes, and the framed pattern is counted in it. The six subs below repeat this for shorter
    ''' runs.
    ''' </summary>
    Public Sub Kontrollera_grupp_sjulingar_1x2_urad()
        Dim i As Integer
        Dim kollsumma As Byte
        Dim spalt As Byte
        Dim vaarde As String = ""
        ' grupp_true is shared with the caller. It is cleared first so that a row that fails
        ' leaves 0 from this check rather than a value left by an earlier check.
        grupp_true = 0
        ' The leading dash lets a run that starts at position 1 match the framed pattern.
        vaarde = "-"

        For i = 1 To spelobjekt
            ' kollsumma only flags whether this position matched. The row holds one character per
            ' position, so at most one of the three tests below can add an X.
            kollsumma = 0

            If utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1" Then
                vaarde += "X"
                kollsumma = 1
            End If

            If utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2" Then
                vaarde += "X"
                kollsumma = 1
            End If

            If utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3" Then
                vaarde += "X"
                kollsumma = 1
            End If

            ' A miss adds exactly one dash, so the string always ends up with spelobjekt + 2
            ' characters.
            If kollsumma = 0 Then
                vaarde += "-"
            End If
        Next

        ' The trailing dash lets a run that ends at the last position match as well.
        vaarde += "-"
        ' spalt starts at 0 as a local Byte, so this just stores the count. The dashes on both
        ' sides mean only runs of exactly seven match: a run of eight contains "XXXXXXX" but not
        ' "-XXXXXXX-".
        spalt += XAPI2000.StrCount(vaarde, "-XXXXXXX-")

        ' The count indexes a per-group Boolean table of allowed values. A count of zero looks up
        ' index 0 in the same way.
        If antal_serie_1x2_uradsjulingar_utgangssystem(aktivgrupprad, spalt) = True Then grupp_true = 1

        ' DoEvents handles pending window messages so the form stays responsive while many rows
        ' are checked.
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Same run check as above, for runs of exactly six.
    ''' </summary>
    Public Sub Kontrollera_grupp_sexlingar_1x2_urad()
        Dim i As Integer
        Dim kollsumma As Byte
        Dim spalt As Byte
        Dim vaarde As String = ""
        grupp_true = 0
        vaarde = "-"

        For i = 1 To spelobjekt
            kollsumma = 0
            If utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1" Then
                vaarde += "X"
                kollsumma = 1
            End If

            If utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2" Then
                vaarde += "X"
                kollsumma = 1
            End If

            If utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3" Then
                vaarde += "X"
                kollsumma = 1
            End If

            If kollsumma = 0 Then
                vaarde += "-"
            End If
        Next

        vaarde += "-"
        spalt += XAPI2000.StrCount(vaarde, "-XXXXXX-")

        If antal_serie_1x2_uradsexlingar_utgangssystem(aktivgrupprad, spalt) = True Then grupp_true = 1

        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Same run check for runs of exactly five. Here messages are also handled once before the
    ''' count, not only at the end.
    ''' </summary>
    Public Sub Kontrollera_grupp_femlingar_1x2_urad()
        Dim i As Integer
        Dim kollsumma As Byte
        Dim spalt As Byte
        Dim vaarde As String = ""
        grupp_true = 0
        vaarde = "-"

        For i = 1 To spelobjekt
            kollsumma = 0
            If utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1" Then
                vaarde += "X"
                kollsumma = 1
            End If

            If utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2" Then
                vaarde += "X"
                kollsumma = 1
            End If

            If utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3" Then
                vaarde += "X"
                kollsumma = 1
            End If

            If kollsumma = 0 Then
                vaarde += "-"
            End If
        Next

        vaarde += "-"

        My.Application.DoEvents()

        spalt += XAPI2000.StrCount(vaarde, "-XXXXX-")

        If antal_serie_1x2_uradfemlingar_utgangssystem(aktivgrupprad, spalt) = True Then grupp_true = 1
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Same run check for runs of exactly four.
    ''' </summary>
    Public Sub Kontrollera_grupp_fyrlingar_1x2_urad()
        Dim i As Integer
        Dim kollsumma As Byte
        Dim spalt As Byte
        Dim vaarde As String = ""
        grupp_true = 0
        vaarde = "-"

        For i = 1 To spelobjekt
            kollsumma = 0
            If utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1" Then
                vaarde += "X"
                kollsumma = 1
            End If

            If utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2" Then
                vaarde += "X"
                kollsumma = 1
            End If

            If utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3" Then
                vaarde += "X"
                kollsumma = 1
            End If

            If kollsumma = 0 Then
                vaarde += "-"
            End If
        Next

        vaarde += "-"
        spalt += XAPI2000.StrCount(vaarde, "-XXXX-")

        If antal_serie_1x2_uradfyrlingar_utgangssystem(aktivgrupprad, spalt) = True Then grupp_true = 1
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Same run check for runs of exactly three.
    ''' </summary>
    Public Sub Kontrollera_grupp_tripplar_1x2_urad()
        Dim i As Integer
        Dim kollsumma As Byte
        Dim spalt As Byte
        Dim vaarde As String = ""
        grupp_true = 0
        vaarde = "-"

        For i = 1 To spelobjekt
            kollsumma = 0
            If utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1" Then
                vaarde += "X"
                kollsumma = 1
            End If

            If utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2" Then
                vaarde += "X"
                kollsumma = 1
            End If

            If utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3" Then
                vaarde += "X"
                kollsumma = 1
            End If

            If kollsumma = 0 Then
                vaarde += "-"
            End If
        Next

        vaarde += "-"
        spalt += XAPI2000.StrCount(vaarde, "-XXX-")

        If antal_serie_1x2_uradtripplar_utgangssystem(aktivgrupprad, spalt) = True Then grupp_true = 1
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Same run check for runs of exactly two. Example: with five positions matching at 1, 2 and 4,
    ''' the string is "-XX-X-". It holds "-XX-" once, so the table is read at index 1.
    ''' </summary>
    Public Sub Kontrollera_grupp_dubbletter_1x2_urad()
        Dim i As Integer
        Dim kollsumma As Byte
        Dim spalt As Byte
        Dim vaarde As String = ""
        grupp_true = 0
        vaarde = "-"

        For i = 1 To spelobjekt
            kollsumma = 0
            If utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1" Then
                vaarde += "X"
                kollsumma = 1
            End If

            If utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2" Then
                vaarde += "X"
                kollsumma = 1
            End If

            If utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3" Then
                vaarde += "X"
                kollsumma = 1
            End If

            If kollsumma = 0 Then
                vaarde += "-"
            End If
        Next

        vaarde += "-"
        spalt += XAPI2000.StrCount(vaarde, "-XX-")

        If antal_serie_1x2_uraddubbletter_utgangssystem(aktivgrupprad, spalt) = True Then grupp_true = 1
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Same run check for isolated single matches. For "-XX-X-" the pattern "-X-" occurs once, from
    ''' the match at position 4.
    ''' </summary>
    Public Sub Kontrollera_grupp_singlar_1x2_urad()
        Dim i As Integer
        Dim kollsumma As Byte
        Dim spalt As Byte
        Dim vaarde As String = ""
        grupp_true = 0
        vaarde = "-"

        For i = 1 To spelobjekt
            kollsumma = 0
            If utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1" Then
                vaarde += "X"
                kollsumma = 1
            End If

            If utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2" Then
                vaarde += "X"
                kollsumma = 1
            End If

            If utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3" Then
                vaarde += "X"
                kollsumma = 1
            End If

            If kollsumma = 0 Then
                vaarde += "-"
            End If
        Next

        vaarde += "-"
        spalt += XAPI2000.StrCount(vaarde, "-X-")

        If antal_serie_1x2_uradsinglar_utgangssystem(aktivgrupprad, spalt) = True Then grupp_true = 1
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Tracks a streak of consecutive matches for each sign: antal for sign "1", i for sign "2",
    ''' kollsumma for sign "3". max_antal, max_antal_kryss and max_antal_ettor hold the longest
    ''' streak of each, in that order. The group is met when any of the three maxima is allowed in
    ''' antalfoljderekt_utgangssystem.
    ''' </summary>
    Public Sub Kontrollera_grupp_tecken_följdekt()
        Dim antal, i, kollsumma As Byte
        Dim x As Single
        Dim max_antal, max_antal_kryss, max_antal_ettor As Byte
        max_antal = 0
        max_antal_kryss = 0
        max_antal_ettor = 0
        antal = 0
        i = 0
        kollsumma = 0
        grupp_true = 0

        ' x is a Single loop variable. It is converted where it is used as an array index and as
        ' the Mid start position.
        For x = 1 To spelobjekt

            ' A match on one sign adds to that sign's streak and zeroes the other two, so at most
            ' one streak is non-zero at any time.
            If utgangssystem(aktivgrupprad, x, 1) And Mid(aktiv_enkelrad_grupp, x, 1) = "1" Then
                antal += 1
                i = 0
                kollsumma = 0
                If antal > max_antal Then max_antal = antal
                If i > max_antal_kryss Then max_antal_kryss = i
                If kollsumma > max_antal_ettor Then max_antal_ettor = kollsumma
            End If

            If utgangssystem(aktivgrupprad, x, 2) And Mid(aktiv_enkelrad_grupp, x, 1) = "2" Then
                i += 1
                antal = 0
                kollsumma = 0
                If antal > max_antal Then max_antal = antal
                If i > max_antal_kryss Then max_antal_kryss = i
                If kollsumma > max_antal_ettor Then max_antal_ettor = kollsumma
            End If

            If utgangssystem(aktivgrupprad, x, 3) And Mid(aktiv_enkelrad_grupp, x, 1) = "3" Then
                kollsumma += 1
                antal = 0
                i = 0
                If antal > max_antal Then max_antal = antal
                If i > max_antal_kryss Then max_antal_kryss = i
                If kollsumma > max_antal_ettor Then max_antal_ettor = kollsumma
            End If

            ' A position where the row's sign is not matched in the base row, whether the base row
            ' is empty there or holds other signs, updates the maxima and resets every streak.
            If Not (utgangssystem(aktivgrupprad, x, 1) And Mid(aktiv_enkelrad_grupp, x, 1) = "1") And _
               Not (utgangssystem(aktivgrupprad, x, 2) And Mid(aktiv_enkelrad_grupp, x, 1) = "2") And _
               Not (utgangssystem(aktivgrupprad, x, 3) And Mid(aktiv_enkelrad_grupp, x, 1) = "3") Then
                If antal > max_antal Then max_antal = antal
                If i > max_antal_kryss Then max_antal_kryss = i
                If kollsumma > max_antal_ettor Then max_antal_ettor = kollsumma
                antal = 0
                i = 0
                kollsumma = 0
            End If
        Next x

        ' Folds a streak that is still running at the last position into its maximum.
        If antal > max_antal Then max_antal = antal
        If i > max_antal_kryss Then max_antal_kryss = i
        If kollsumma > max_antal_ettor Then max_antal_ettor = kollsumma

        ' Example: matches on "1" at positions 1 to 3 and on "3" at positions 5 and 6 give maxima
        ' of 3, 0 and 2. The group passes if index 3, 0 or 2 is allowed.
        If antalfoljderekt_utgangssystem(aktivgrupprad, max_antal) = True Or antalfoljderekt_utgangssystem(aktivgrupprad, max_antal_kryss) = True Or antalfoljderekt_utgangssystem(aktivgrupprad, max_antal_ettor) = True Then grupp_true = 1
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Finds the longest run of consecutive positions where the row's sign is "3" and the base
    ''' system holds column 3 at that position. Any other position ends the run.
    ''' </summary>
    Public Sub Kontrollera_grupp_tecken_följdtvaor()
        Dim antal As Byte, i As Integer
        Dim max_antal As Byte
        max_antal = 0
        grupp_true = 0
        antal = 0
        For i = 1 To spelobjekt
            If utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3" Then
                antal += 1
                If antal > max_antal Then max_antal = antal
            Else
                antal = 0
            End If
        Next i
        ' Repeats the maximum update after the loop, although max_antal is already kept current
        ' inside it.
        If antal > max_antal Then max_antal = antal
        If antalfoljdertvaor_utgangssystem(aktivgrupprad, max_antal) = True Then grupp_true = 1
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Finds the longest run of consecutive sign "2" matches against column 2. This loop covers
    ''' positions 1 to spelobjekt.
    ''' </summary>
    Public Sub Kontrollera_grupp_teckenföljdkryss()
        Dim antal As Byte, i As Integer
        Dim max_antal As Byte
        max_antal = 0
        grupp_true = 0
        antal = 0
        For i = 1 To spelobjekt
            If utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2" Then
                antal += 1
                If antal > max_antal Then max_antal = antal
            Else
                antal = 0
            End If
        Next i
        If antal > max_antal Then max_antal = antal
        If antalfoljderkryss_utgangssystem(aktivgrupprad, max_antal) = True Then grupp_true = 1
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Finds the longest run of consecutive sign "1" matches against column 1 and checks it against
    ''' antalfoljderettor_utgangssystem.
    ''' </summary>
    Public Sub Kontrollera_grupp_tecken_följdettor()
        Dim antal As Byte, i As Integer
        Dim max_antal As Byte
        max_antal = 0
        grupp_true = 0
        antal = 0
        For i = 1 To spelobjekt
            If utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1" Then
                antal += 1
                If antal > max_antal Then max_antal = antal
            Else
                antal = 0
            End If
        Next i
        If antal > max_antal Then max_antal = antal
        If antalfoljderettor_utgangssystem(aktivgrupprad, max_antal) = True Then grupp_true = 1
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Counts matches separately for each sign. The group passes when any one of the three counts
    ''' is allowed in the same table. Example: counts of 4, 3 and 2 pass if index 4, 3 or 2 is
    ''' marked for the active group.
    ''' </summary>
    Public Sub Kontrollera_grupp_teckenekt()
        Dim kollsumma1, kollsumma2, kollsumma3 As Byte, i As Single
        kollsumma1 = 0
        kollsumma2 = 0
        kollsumma3 = 0
        grupp_true = 0
        For i = 1 To spelobjekt
            If utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1" Then kollsumma1 += 1
            If utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2" Then kollsumma2 += 1
            If utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3" Then kollsumma3 += 1
        Next i
        If antalutips_utgangssystem_ekt(aktivgrupprad, kollsumma1) = True Or antalutips_utgangssystem_ekt(aktivgrupprad, kollsumma2) = True Or antalutips_utgangssystem_ekt(aktivgrupprad, kollsumma3) = True Then grupp_true = 1
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Counts matches on sign "3" only and looks up the total in antalutips_utgangssystem_tvaor.
    ''' </summary>
    Public Sub Kontrollera_grupp_teckentvaor()
        Dim kollsumma As Byte
        Dim i As Single
        kollsumma = 0
        grupp_true = 0
        For i = 1 To spelobjekt
            If utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3" Then kollsumma += 1
        Next i
        If antalutips_utgangssystem_tvaor(aktivgrupprad, kollsumma) = True Then grupp_true = 1
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Counts matches on sign "2" only and looks up the total in antalutips_utgangssystem_kryss.
    ''' </summary>
    Public Sub Kontrollera_grupp_teckenkryss()
        Dim kollsumma As Byte
        Dim i As Single
        kollsumma = 0
        grupp_true = 0
        For i = 1 To spelobjekt
            If utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2" Then kollsumma += 1
        Next i
        If antalutips_utgangssystem_kryss(aktivgrupprad, kollsumma) = True Then grupp_true = 1
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Counts matches on sign "1" only and looks up the total in antalutips_utgangssystem_ettor.
    ''' </summary>
    Public Sub Kontrollera_grupp_teckenettor()
        Dim kollsumma As Byte
        Dim i As Single
        kollsumma = 0
        grupp_true = 0
        For i = 1 To spelobjekt
            If utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1" Then kollsumma += 1
        Next i
        If antalutips_utgangssystem_ettor(aktivgrupprad, kollsumma) = True Then grupp_true = 1
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Counts matched positions over all signs, giving the plain hit count. Example: with 13
    ''' positions and 10 matches, the row passes when antalutips_utgangssystem(aktivgrupprad, 10) is
    ''' True.
    ''' </summary>
    Public Sub Kontrollera_grupp_tkn()
        Dim kollsumma As Byte
        Dim i As Single
        kollsumma = 0
        grupp_true = 0
        For i = 1 To spelobjekt
            If utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1" Then kollsumma += 1
            If utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2" Then kollsumma += 1
            If utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3" Then kollsumma += 1
        Next i
        If antalutips_utgangssystem(aktivgrupprad, kollsumma) = True Then
            grupp_true = 1

        End If
        My.Application.DoEvents()
        ' Returns at once when avbryt is set. By this point grupp_true has already been decided.
        If avbryt = True Then Exit Sub
    End Sub

    ''' <summary>
    ''' Finds the longest run of consecutive matched positions regardless of sign. Here kollsumma is
    ''' the position index and i is a per-position match flag.
    ''' </summary>
    Public Sub Kontrollera_grupp_tecken_i_foljd()
        Dim antal, i As Byte
        Dim kollsumma As Integer
        Dim max_antal As Byte
        max_antal = 0
        grupp_true = 0
        antal = 0
        For kollsumma = 1 To spelobjekt
            i = 0

            If utgangssystem(aktivgrupprad, kollsumma, 1) And Mid(aktiv_enkelrad_grupp, kollsumma, 1) = "1" Then i = 1
            If utgangssystem(aktivgrupprad, kollsumma, 2) And Mid(aktiv_enkelrad_grupp, kollsumma, 1) = "2" Then i = 1
            If utgangssystem(aktivgrupprad, kollsumma, 3) And Mid(aktiv_enkelrad_grupp, kollsumma, 1) = "3" Then i = 1
            If i = 1 Then
                antal += 1
                If antal > max_antal Then max_antal = antal
            Else
                antal = 0
            End If
        Next kollsumma
        ' Example: matches at positions 1, 2, 3, 5 and 6 give runs of 3 and 2, so index 3 is
        ' looked up.
        If antalfoljder_utgangssystem(aktivgrupprad, max_antal) = True Then grupp_true = 1
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Finds the longest run of consecutive positions where the base row holds at least one sign
    ''' but not the row's sign. The run resets when the row's sign is covered, when the base row is
    ''' empty at that position, or when the row character is not "1", "2" or "3".
    ''' </summary>
    Public Sub Kontrollera_grupp_tecken_lucka()
        grupp_true = 0
        Dim i As Integer
        Dim j, antal As Byte
        Dim max_antal, tomt As Byte
        max_antal = 0
        antal = 0
        For i = 1 To spelobjekt
            'nollstärller vid varje "i"
            j = 0
            tomt = 0
            If Mid(aktiv_enkelrad_grupp, i, 1) = "1" And Not utgangssystem(aktivgrupprad, i, 1) Then j = 1
            If Mid(aktiv_enkelrad_grupp, i, 1) = "2" And Not utgangssystem(aktivgrupprad, i, 2) Then j = 1
            If Mid(aktiv_enkelrad_grupp, i, 1) = "3" And Not utgangssystem(aktivgrupprad, i, 3) Then j = 1

            If Not utgangssystem(aktivgrupprad, i, 1) And Not utgangssystem(aktivgrupprad, i, 2) And _
               Not utgangssystem(aktivgrupprad, i, 3) Then tomt = 1

            ' Example: if the row's sign is missing from a non-empty base row at positions 2, 3
            ' and 4 and then covered at position 5, max_antal is 3.
            If j = 0 Or tomt = 1 Then
                antal = 0
            Else
                antal += 1
                If antal > max_antal Then max_antal = antal
            End If
        Next i
        If antallucka_utgangssystem(aktivgrupprad, max_antal) = True Then grupp_true = 1
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Counts isolated single matches as in the singlar run check above. Here a sign only counts
    ''' when antal_serie_ettor_singlar_utgangssystem marks the index equal to that sign's column
    ''' number (1, 2 or 3) for the group. The same table then decides whether the final count is
    ''' allowed.
    ''' </summary>
    Public Sub Kontrollera_grupp_tecken_singlar()
        Dim antal As Byte, i As Integer
        Dim max_antal As Byte
        grupp_true = 0
        Dim vaarde As String = ""
        vaarde = "-"

        For i = 1 To spelobjekt
            antal = 0

            If utgangssystem(aktivgrupprad, i, 1) And antal_serie_ettor_singlar_utgangssystem(aktivgrupprad, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1" Then
                antal = 1
            End If

            If utgangssystem(aktivgrupprad, i, 2) And antal_serie_ettor_singlar_utgangssystem(aktivgrupprad, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2" Then
                antal = 1
            End If

            If utgangssystem(aktivgrupprad, i, 3) And antal_serie_ettor_singlar_utgangssystem(aktivgrupprad, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3" Then
                antal = 1
            End If

            If antal = 1 Then
                vaarde += "X"
            Else : vaarde += "-" : End If
        Next

        vaarde += "-"
        ' max_antal here holds the number of "-X-" occurrences, not the length of a longest run.
        max_antal = XAPI2000.StrCount(vaarde, "-X-")

        If antal_serie_ettor_singlar_utgangssystem(aktivgrupprad, max_antal) = True Then grupp_true = 1
        My.Application.DoEvents()
    End Sub
End Class
