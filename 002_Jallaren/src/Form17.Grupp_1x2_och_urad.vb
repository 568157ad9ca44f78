Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the current candidate row against the active group row using runs of exactly nine
    ''' hits. It builds one marker string per sign, counts the runs in each and adds the three
    ''' counts. It sets grupp_true to 1 when antal_serie_1x2_niolingar_utgangssystem accepts that
    ''' total for aktivgrupprad. Every sibling method below follows these same steps and differs
    ''' only in the run length and the lookup it consults.
    ''' </summary>
    Sub Kontrollera_grupp_niolingar_1x2()

        ' Reset first so grupp_true holds only this check's outcome; it stays 0 whenever the
        ' lookup rejects the count.
        grupp_true = 0

        ' Each string starts with a dash so that a run beginning at the first position is still
        ' bounded on the left, which the dash-framed search patterns below rely on.
        Dim len1 As String = "-"
        Dim len2 As String = "-"
        Dim len3 As String = "-"


        ' tecken_1 is a Byte, so the summed count must stay within 0 to 255; storing a larger
        ' total raises an OverflowException under Visual Basic's default checked arithmetic.
        Dim tecken_1 As Byte = 0
        ' Set when any sign branch matched at the current position, so the fallback step knows
        ' whether a dash still has to be appended.
        Dim flagg_radtecken As Byte

        ' Position i is 1-based to match Mid. Each pass appends exactly one character to each of
        ' the three strings, so they stay aligned and end at spelobjekt + 2 characters once the
        ' closing dash is added.
        For i As Integer = 1 To spelobjekt ' gå igenom systemet varje rad


            ' Cleared on every pass. Otherwise a hit at an earlier position would suppress the
            ' dash for a later miss, and two runs separated by that miss would fuse into one
            ' longer run.
            flagg_radtecken = 0

            ' 1
            If (utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1") Then
                ' A hit needs both the system to allow the sign at this position (third index 1)
                ' and the row to hold "1" there. The row character can equal only one of "1", "2"
                ' or "3", so at most one of the three branches fires per position.
                len1 = len1 & "1"
                len2 = len2 & "-"
                len3 = len3 & "-"
                flagg_radtecken = 1
            End If

            ' X
            If (utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2") Then
                len1 = len1 & "-"
                ' The X sign is coded "2" in the row and tracked in len2, while the other two
                ' strings get a dash so all three advance together.
                len2 = len2 & "2"
                len3 = len3 & "-"
                flagg_radtecken = 1
            End If

            ' 2
            If (utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3") Then
                len1 = len1 & "-"
                len2 = len2 & "-"
                ' Sign 2 is coded "3" in the row and tracked in len3, matching index 3 of
                ' utgangssystem.
                len3 = len3 & "3"
                flagg_radtecken = 1
            End If

            ' A miss breaks every run with a dash in all three strings. A miss happens when the
            ' system lacks the row's sign here or when the row is shorter than i, since Mid past
            ' the end yields an empty string.
            If (flagg_radtecken = 0) Then
                len1 = len1 & "-"
                len2 = len2 & "-"
                len3 = len3 & "-"

            End If

        Next i



        ' The closing dash bounds a run that reaches the last position; without it a nine-run
        ' ending the row could never match the pattern's trailing dash.
        len1 = len1 & "-" ' efter systemets slut lägger en "-"
        len2 = len2 & "-" ' efter systemets slut lägger en "-"
        len3 = len3 & "-" ' efter systemets slut lägger en "-"


        'KONTROLLERA GRUPPENS LÄNGDER
        tecken_1 = tecken_1 + StrCount(len1, "-111111111-")
        ' Framing the nine signs with dashes excludes runs of ten or more: inside a longer run,
        ' every nine-sign stretch has a sign, not a dash, on at least one side. The pattern can
        ' only fit when spelobjekt is at least 9, so shorter systems always give 0.
        tecken_1 = tecken_1 + StrCount(len2, "-222222222-")
        tecken_1 = tecken_1 + StrCount(len3, "-333333333-")

        ' The sum over all three signs, not a per-sign count, is passed together with
        ' aktivgrupprad; a true result marks the group as fulfilled.
        If antal_serie_1x2_niolingar_utgangssystem(aktivgrupprad, tecken_1) Then
            grupp_true = 1
        End If


        ' Lets the Windows Forms message loop process pending events before returning, so the form
        ' keeps responding while this check runs for many rows.
        My.Application.DoEvents() ' vänta.


    End Sub

    ''' <summary>
    ''' Same construction as the nine-run check, but counting runs of exactly eight equal hits and
    ''' consulting antal_serie_1x2_attlingar_utgangssystem.
    ''' </summary>
    Sub Kontrollera_grupp_attlingar_1x2()

        grupp_true = 0

        Dim len1 As String = "-"
        Dim len2 As String = "-"
        Dim len3 As String = "-"


        ' The count starts at zero on every call, because the three per-sign results are added
        ' onto it.
        Dim tecken_1 As Byte = 0
        Dim flagg_radtecken As Byte

        For i As Integer = 1 To spelobjekt ' gå igenom systemet varje rad


            ' Must be cleared before the three sign tests so a miss at this position still yields
            ' its dash.
            flagg_radtecken = 0

            ' 1
            If (utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1") Then
                ' Sign 1 matched: only len1 gets the sign character, while len2 and len3 receive a
                ' dash at the same position.
                len1 = len1 & "1"
                len2 = len2 & "-"
                len3 = len3 & "-"
                flagg_radtecken = 1
            End If

            ' X
            If (utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2") Then
                len1 = len1 & "-"
                len2 = len2 & "2"
                len3 = len3 & "-"
                flagg_radtecken = 1
            End If

            ' 2
            If (utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3") Then
                len1 = len1 & "-"
                len2 = len2 & "-"
                len3 = len3 & "3"
                flagg_radtecken = 1
            End If

            ' No branch fired, so the position is a miss for every sign.
            If (flagg_radtecken = 0) Then
                len1 = len1 & "-"
                len2 = len2 & "-"
                len3 = len3 & "-"

            End If

        Next i


        ' Trailing sentinel so an eight-run ending on the last position is still bounded on the
        ' right.
        len1 = len1 & "-" ' efter systemets slut lägger en "-"
        len2 = len2 & "-" ' efter systemets slut lägger en "-"
        len3 = len3 & "-" ' efter systemets slut lägger en "-"


        'KONTROLLERA GRUPPENS LÄNGDER
        tecken_1 = tecken_1 + StrCount(len1, "-11111111-")
        ' Example with spelobjekt 9 and the row "111111112", all signs allowed: len1 becomes
        ' "-11111111---" and matches once, while len2 "---------2-" has no eight-run, so tecken_1
        ' = 1.
        tecken_1 = tecken_1 + StrCount(len2, "-22222222-")
        tecken_1 = tecken_1 + StrCount(len3, "-33333333-")

        ' Only this group's lookup decides; tecken_1 itself is not stored anywhere.
        If antal_serie_1x2_attlingar_utgangssystem(aktivgrupprad, tecken_1) Then
            grupp_true = 1
        End If


        My.Application.DoEvents() ' vänta.


    End Sub

    ''' <summary>
    ''' Runs of exactly seven equal hits per sign, judged by
    ''' antal_serie_1x2_sjulingar_utgangssystem.
    ''' </summary>
    Sub Kontrollera_grupp_sjulingar_1x2()

        grupp_true = 0

        Dim len1 As String = "-"
        Dim len2 As String = "-"
        Dim len3 As String = "-"


        Dim tecken_1 As Byte = 0
        Dim flagg_radtecken As Byte

        For i As Integer = 1 To spelobjekt ' gå igenom systemet varje rad


            ' Per-position flag; see the reset rule described for the nine-run check.
            flagg_radtecken = 0

            ' 1
            If (utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1") Then
                ' Each hit writes its own sign into its own string, so runs of different signs
                ' never join even when they sit next to each other.
                len1 = len1 & "1"
                len2 = len2 & "-"
                len3 = len3 & "-"
                flagg_radtecken = 1
            End If

            ' X
            If (utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2") Then
                len1 = len1 & "-"
                len2 = len2 & "2"
                len3 = len3 & "-"
                flagg_radtecken = 1
            End If

            ' 2
            If (utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3") Then
                len1 = len1 & "-"
                len2 = len2 & "-"
                len3 = len3 & "3"
                flagg_radtecken = 1
            End If

            ' Keeps the three strings aligned and splits any run at this position.
            If (flagg_radtecken = 0) Then
                len1 = len1 & "-"
                len2 = len2 & "-"
                len3 = len3 & "-"

            End If


        Next i


        ' Without this, a seven-run at the very end would be invisible to the "-1111111-" pattern.
        len1 = len1 & "-" ' efter systemets slut lägger en "-"
        len2 = len2 & "-" ' efter systemets slut lägger en "-"
        len3 = len3 & "-" ' efter systemets slut lägger en "-"


        'KONTROLLERA GRUPPENS LÄNGDER
        tecken_1 = tecken_1 + StrCount(len1, "-1111111-")
        ' A run of eight equal hits yields no match here: neither seven-sign window inside it has
        ' dashes on both sides.
        tecken_1 = tecken_1 + StrCount(len2, "-2222222-")
        tecken_1 = tecken_1 + StrCount(len3, "-3333333-")

        ' grupp_true becomes 1 only on a true result; otherwise the 0 set at entry stands.
        If antal_serie_1x2_sjulingar_utgangssystem(aktivgrupprad, tecken_1) Then
            grupp_true = 1
        End If

        My.Application.DoEvents() ' vänta.


    End Sub

    ''' <summary>
    ''' Counts runs of exactly six equal hits per sign and checks the total with
    ''' antal_serie_1x2_sexlingar_utgangssystem.
    ''' </summary>
    Sub Kontrollera_grupp_sexlingar_1x2()

        grupp_true = 0

        Dim len1 As String = "-"
        Dim len2 As String = "-"
        Dim len3 As String = "-"


        ' Accumulates the per-sign counts; it is not carried over from any earlier call.
        Dim tecken_1 As Byte = 0
        Dim flagg_radtecken As Byte

        For i As Integer = 1 To spelobjekt ' gå igenom systemet varje rad


            ' Reset each position so the fallback branch can append the miss dash.
            flagg_radtecken = 0

            ' 1
            If (utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1") Then
                len1 = len1 & "1"
                len2 = len2 & "-"
                len3 = len3 & "-"
                flagg_radtecken = 1
            End If

            ' X
            If (utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2") Then
                len1 = len1 & "-"
                len2 = len2 & "2"
                len3 = len3 & "-"
                flagg_radtecken = 1
            End If

            ' 2
            If (utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3") Then
                len1 = len1 & "-"
                len2 = len2 & "-"
                len3 = len3 & "3"
                flagg_radtecken = 1
            End If

            ' Any position without an allowed, matching sign becomes a dash in all three strings.
            If (flagg_radtecken = 0) Then
                len1 = len1 & "-"
                len2 = len2 & "-"
                len3 = len3 & "-"

            End If


        Next i


        ' Right-hand sentinel for runs that end on the final position.
        len1 = len1 & "-" ' efter systemets slut lägger en "-"
        len2 = len2 & "-" ' efter systemets slut lägger en "-"
        len3 = len3 & "-" ' efter systemets slut lägger en "-"


        'KONTROLLERA GRUPPENS LÄNGDER
        tecken_1 = tecken_1 + StrCount(len1, "-111111-")
        ' Example: a row with six "2" signs at positions 2 to 7, each allowed, gives len2
        ' "--222222-..." and one match; the same six signs mixed between "1" and "2" give none,
        ' because each string sees only its own sign.
        tecken_1 = tecken_1 + StrCount(len2, "-222222-")
        tecken_1 = tecken_1 + StrCount(len3, "-333333-")

        ' The lookup receives the summed count for the active group row.
        If antal_serie_1x2_sexlingar_utgangssystem(aktivgrupprad, tecken_1) Then
            grupp_true = 1
        End If

        ' Yields to pending UI messages before the caller continues.
        My.Application.DoEvents() ' vänta.


    End Sub

    ''' <summary>
    ''' Runs of exactly five equal hits per sign, judged by antal_serie_1x2_femlingar_utgangssystem.
    ''' </summary>
    Sub Kontrollera_grupp_femlingar_1x2()

        grupp_true = 0

        Dim len1 As String = "-"
        Dim len2 As String = "-"
        Dim len3 As String = "-"


        ' Byte range 0 to 255 bounds the summed count.
        Dim tecken_1 As Byte = 0
        Dim flagg_radtecken As Byte

        For i As Integer = 1 To spelobjekt ' gå igenom systemet varje rad


            ' Per-position hit flag, cleared before the sign tests.
            flagg_radtecken = 0

            ' 1
            If (utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1") Then
                len1 = len1 & "1"
                len2 = len2 & "-"
                len3 = len3 & "-"
                flagg_radtecken = 1
            End If

            ' X
            If (utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2") Then
                len1 = len1 & "-"
                len2 = len2 & "2"
                len3 = len3 & "-"
                flagg_radtecken = 1
            End If

            ' 2
            If (utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3") Then
                len1 = len1 & "-"
                len2 = len2 & "-"
                len3 = len3 & "3"
                flagg_radtecken = 1
            End If

            ' Miss: one dash into each string to keep them aligned.
            If (flagg_radtecken = 0) Then
                len1 = len1 & "-"
                len2 = len2 & "-"
                len3 = len3 & "-"

            End If


        Next i


        ' Closing dash so a five-run at the end is framed on both sides.
        len1 = len1 & "-" ' efter systemets slut lägger en "-"
        len2 = len2 & "-" ' efter systemets slut lägger en "-"
        len3 = len3 & "-" ' efter systemets slut lägger en "-"

        ' This variant yields to the message loop twice, here before counting and again after the
        ' result is set.
        My.Application.DoEvents() ' vänta.


        'KONTROLLERA GRUPPENS LÄNGDER
        tecken_1 = tecken_1 + StrCount(len1, "-11111-")
        ' Example: a row of exactly five allowed "1" signs with spelobjekt 5 gives len1 "-11111-",
        ' which matches once, so tecken_1 = 1.
        tecken_1 = tecken_1 + StrCount(len2, "-22222-")
        tecken_1 = tecken_1 + StrCount(len3, "-33333-")

        ' A true result from the lookup marks the group as fulfilled for this row.
        If antal_serie_1x2_femlingar_utgangssystem(aktivgrupprad, tecken_1) Then
            grupp_true = 1
        End If

        ' Second yield before returning to the caller.
        My.Application.DoEvents() ' vänta.


    End Sub

    ''' <summary>
    ''' Runs of exactly four equal hits per sign, judged by antal_serie_1x2_fyrlingar_utgangssystem.
    ''' </summary>
    Sub Kontrollera_grupp_fyrlingar_1x2()

        grupp_true = 0

        Dim len1 As String = "-"
        Dim len2 As String = "-"
        Dim len3 As String = "-"


        ' Summed across the three sign strings below.
        Dim tecken_1 As Byte = 0
        Dim flagg_radtecken As Byte

        For i As Integer = 1 To spelobjekt ' gå igenom systemet varje rad


            ' Cleared before the sign tests so a miss still writes its dash.
            flagg_radtecken = 0

            ' 1
            If (utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1") Then
                len1 = len1 & "1"
                len2 = len2 & "-"
                len3 = len3 & "-"
                flagg_radtecken = 1
            End If

            ' X
            If (utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2") Then
                len1 = len1 & "-"
                len2 = len2 & "2"
                len3 = len3 & "-"
                flagg_radtecken = 1
            End If

            ' 2
            If (utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3") Then
                len1 = len1 & "-"
                len2 = len2 & "-"
                len3 = len3 & "3"
                flagg_radtecken = 1
            End If

            ' Miss for every sign at this position.
            If (flagg_radtecken = 0) Then
                len1 = len1 & "-"
                len2 = len2 & "-"
                len3 = len3 & "-"

            End If


        Next i


        ' Trailing sentinel needed by the dash-framed pattern.
        len1 = len1 & "-" ' efter systemets slut lägger en "-"
        len2 = len2 & "-" ' efter systemets slut lägger en "-"
        len3 = len3 & "-" ' efter systemets slut lägger en "-"


        'KONTROLLERA GRUPPENS LÄNGDER
        tecken_1 = tecken_1 + StrCount(len1, "-1111-")
        ' Example: the row "11112222" with every sign allowed gives len1 "-1111-----" and len2
        ' "-----2222-". Each string matches once, so tecken_1 = 2 even though the two runs touch.
        tecken_1 = tecken_1 + StrCount(len2, "-2222-")
        tecken_1 = tecken_1 + StrCount(len3, "-3333-")

        ' Checked against the active group row's accepted counts.
        If antal_serie_1x2_fyrlingar_utgangssystem(aktivgrupprad, tecken_1) Then
            grupp_true = 1
        End If

        ' Processes pending UI events before returning.
        My.Application.DoEvents() ' vänta.


    End Sub

    ''' <summary>
    ''' Runs of exactly three equal hits per sign, judged by antal_serie_1x2_tripplar_utgangssystem.
    ''' </summary>
    Sub Kontrollera_grupp_tripplar_1x2()

        grupp_true = 0

        Dim len1 As String = "-"
        Dim len2 As String = "-"
        Dim len3 As String = "-"


        ' Starts at zero and gains the count from each sign string.
        Dim tecken_1 As Byte = 0
        Dim flagg_radtecken As Byte

        For i As Integer = 1 To spelobjekt ' gå igenom systemet varje rad


            ' Per-position flag, reset before the three sign tests.
            flagg_radtecken = 0

            ' 1
            If (utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1") Then
                len1 = len1 & "1"
                len2 = len2 & "-"
                len3 = len3 & "-"
                flagg_radtecken = 1
            End If

            ' X
            If (utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2") Then
                len1 = len1 & "-"
                len2 = len2 & "2"
                len3 = len3 & "-"
                flagg_radtecken = 1
            End If

            ' 2
            If (utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3") Then
                len1 = len1 & "-"
                len2 = len2 & "-"
                len3 = len3 & "3"
                flagg_radtecken = 1
            End If

            ' Miss: every sign string receives a dash.
            If (flagg_radtecken = 0) Then
                len1 = len1 & "-"
                len2 = len2 & "-"
                len3 = len3 & "-"

            End If


        Next i


        ' Bounds a three-run that ends on the last position.
        len1 = len1 & "-" ' efter systemets slut lägger en "-"
        len2 = len2 & "-" ' efter systemets slut lägger en "-"
        len3 = len3 & "-" ' efter systemets slut lägger en "-"


        'KONTROLLERA GRUPPENS LÄNGDER
        tecken_1 = tecken_1 + StrCount(len1, "-111-")
        ' Example: the row "1112" with all signs allowed gives len1 "-111--", len2 "----2-" and
        ' len3 "------", so only len1 matches and tecken_1 = 1.
        tecken_1 = tecken_1 + StrCount(len2, "-222-")
        tecken_1 = tecken_1 + StrCount(len3, "-333-")

        ' The summed triple count is judged for aktivgrupprad.
        If antal_serie_1x2_tripplar_utgangssystem(aktivgrupprad, tecken_1) Then
            grupp_true = 1
        End If

        ' Yields to the message loop before returning.
        My.Application.DoEvents() ' vänta.


    End Sub

    ''' <summary>
    ''' Runs of exactly two equal hits per sign, judged by antal_serie_1x2_dubbletter_utgangssystem.
    ''' </summary>
    Sub Kontrollera_grupp_dubbletter_1x2()

        grupp_true = 0

        Dim len1 As String = "-"
        Dim len2 As String = "-"
        Dim len3 As String = "-"


        ' Summed count of exact pairs over the three signs.
        Dim tecken_1 As Byte = 0
        Dim flagg_radtecken As Byte

        For i As Integer = 1 To spelobjekt ' gå igenom systemet varje rad


            ' Reset per position before the sign tests.
            flagg_radtecken = 0

            ' 1
            If (utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1") Then
                len1 = len1 & "1"
                len2 = len2 & "-"
                len3 = len3 & "-"
                flagg_radtecken = 1
            End If

            ' X
            If (utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2") Then
                len1 = len1 & "-"
                len2 = len2 & "2"
                len3 = len3 & "-"
                flagg_radtecken = 1
            End If

            ' 2
            If (utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3") Then
                len1 = len1 & "-"
                len2 = len2 & "-"
                len3 = len3 & "3"
                flagg_radtecken = 1
            End If

            ' Miss: a dash in each string splits any run here.
            If (flagg_radtecken = 0) Then
                len1 = len1 & "-"
                len2 = len2 & "-"
                len3 = len3 & "-"

            End If


        Next i


        ' Right-hand sentinel for a pair at the end of the row.
        len1 = len1 & "-" ' efter systemets slut lägger en "-"
        len2 = len2 & "-" ' efter systemets slut lägger en "-"
        len3 = len3 & "-" ' efter systemets slut lägger en "-"


        'KONTROLLERA GRUPPENS LÄNGDER
        tecken_1 = tecken_1 + StrCount(len1, "-11-")
        ' Example: the row "11213" with all signs allowed gives len1 "-11-1--", which holds one
        ' "-11-", while len2 and len3 hold no pair, so tecken_1 = 1.
        tecken_1 = tecken_1 + StrCount(len2, "-22-")
        tecken_1 = tecken_1 + StrCount(len3, "-33-")

        ' The pair count is judged for the active group row.
        If antal_serie_1x2_dubbletter_utgangssystem(aktivgrupprad, tecken_1) Then
            grupp_true = 1
        End If

        ' Processes pending UI events before returning.
        My.Application.DoEvents() ' vänta.


    End Sub

    ''' <summary>
    ''' Counts isolated single hits, meaning runs of exactly one sign, and judges the total with
    ''' antal_serie_1x2_singlar_utgangssystem.
    ''' </summary>
    Sub Kontrollera_grupp_singlar_1x2()

        grupp_true = 0

        Dim len1 As String = "-"
        Dim len2 As String = "-"
        Dim len3 As String = "-"


        ' Summed count of isolated hits over all three signs.
        Dim tecken_1 As Byte = 0
        Dim flagg_radtecken As Byte

        For i As Integer = 1 To spelobjekt ' gå igenom systemet varje rad


            ' Reset per position before the sign tests.
            flagg_radtecken = 0

            ' 1
            If (utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1") Then
                len1 = len1 & "1"
                len2 = len2 & "-"
                len3 = len3 & "-"
                flagg_radtecken = 1
            End If

            ' X
            If (utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2") Then
                len1 = len1 & "-"
                len2 = len2 & "2"
                len3 = len3 & "-"
                flagg_radtecken = 1
            End If

            ' 2
            If (utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3") Then
                len1 = len1 & "-"
                len2 = len2 & "-"
                len3 = len3 & "3"
                flagg_radtecken = 1
            End If

            ' Miss: every sign string gets a dash.
            If (flagg_radtecken = 0) Then
                len1 = len1 & "-"
                len2 = len2 & "-"
                len3 = len3 & "-"

            End If

        Next i

        ' A single hit on the last position needs this dash to match "-1-".
        len1 = len1 & "-" ' efter systemets slut lägger en "-"
        len2 = len2 & "-" ' efter systemets slut lägger en "-"
        len3 = len3 & "-" ' efter systemets slut lägger en "-"


        'KONTROLLERA GRUPPENS LÄNGDER
        tecken_1 = tecken_1 + StrCount(len1, "-1-")
        ' For the row "11213" traced above, the strings are "-11-1--", "---2---" and "-----3-".
        ' Each holds one isolated sign, so tecken_1 = 3; the pair in len1 is not counted here.
        tecken_1 = tecken_1 + StrCount(len2, "-2-")
        tecken_1 = tecken_1 + StrCount(len3, "-3-")

        ' The isolated-hit total is judged for aktivgrupprad.
        If antal_serie_1x2_singlar_utgangssystem(aktivgrupprad, tecken_1) Then
            grupp_true = 1
        End If

        ' Yields to the message loop before returning.
        My.Application.DoEvents() ' vänta.


    End Sub
    ''' <summary>
    ''' Counts runs of exactly thirteen consecutive hits of any sign. Every hit is written as X into
    ''' a single string, and the total is judged by antal_serie_1x2_uradtrettlingar_utgangssystem.
    ''' The sign-independent variants below differ only in run length and lookup.
    ''' </summary>
    Sub Kontrollera_grupp_trettlingar_1x2_urad()

        ' Reset so the result reflects only this check.
        grupp_true = 0

        ' A single marker string is enough because the sign of a hit is not tracked.
        Dim len1 As String = "-"

        Dim tecken_1 As Byte = 0
        Dim flagg_radtecken As Byte

        For i As Integer = 1 To spelobjekt ' gå igenom systemet varje rad

            ' Cleared each position so a miss still appends its dash.
            flagg_radtecken = 0

            ' X
            If (utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1") Then
                ' All three branches write the same X, so only hit versus miss matters. For
                ' example, the row "1123" fully allowed becomes "-XXXX-", one run of four, where
                ' the per-sign methods would split it into a pair and two singles.
                len1 = len1 & "X"
                flagg_radtecken = 1
            End If

            ' X
            If (utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2") Then
                len1 = len1 & "X"
                flagg_radtecken = 1
            End If

            ' X
            If (utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3") Then
                len1 = len1 & "X"
                flagg_radtecken = 1
            End If


            ' Miss: the dash ends any run of X.
            If (flagg_radtecken = 0) Then
                len1 = len1 & "-"
            End If
        Next i


        ' Closes a run that reaches the last position.
        len1 = len1 & "-" ' efter systemets slut lägger en "-"


        'KONTROLLERA GRUPPENS LÄNGDER
        tecken_1 = tecken_1 + StrCount(len1, "-XXXXXXXXXXXXX-")


        ' The pattern needs at least thirteen positions, so with spelobjekt below 13 tecken_1 is
        ' always 0. With exactly thirteen positions, all hits, the whole string "-XXXXXXXXXXXXX-"
        ' is one match.
        If antal_serie_1x2_uradtrettlingar_utgangssystem(aktivgrupprad, tecken_1) Then
            grupp_true = 1
        End If

        ' Processes pending UI events before returning.
        My.Application.DoEvents() ' vänta.


    End Sub
    ''' <summary>
    ''' Sign-independent check for runs of exactly twelve hits, judged by
    ''' antal_serie_1x2_uradtolvingar_utgangssystem.
    ''' </summary>
    Sub Kontrollera_grupp_tolvingar_1x2_urad()

        grupp_true = 0

        Dim len1 As String = "-"

        Dim tecken_1 As Byte = 0
        Dim flagg_radtecken As Byte

        For i As Integer = 1 To spelobjekt ' gå igenom systemet varje rad

            flagg_radtecken = 0

            ' X
            If (utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1") Then
                ' Any allowed, matching sign counts as a hit and is written as X.
                len1 = len1 & "X"
                flagg_radtecken = 1
            End If

            ' X
            If (utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2") Then
                len1 = len1 & "X"
                flagg_radtecken = 1
            End If

            ' X
            If (utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3") Then
                len1 = len1 & "X"
                flagg_radtecken = 1
            End If


            ' Miss: the dash breaks the current X run.
            If (flagg_radtecken = 0) Then
                len1 = len1 & "-"
            End If
        Next i


        ' Trailing sentinel for a run ending the row.
        len1 = len1 & "-" ' efter systemets slut lägger en "-"


        'KONTROLLERA GRUPPENS LÄNGDER
        tecken_1 = tecken_1 + StrCount(len1, "-XXXXXXXXXXXX-")


        ' A run of thirteen X does not count here, since no twelve-wide window inside it is
        ' dash-framed.
        If antal_serie_1x2_uradtolvingar_utgangssystem(aktivgrupprad, tecken_1) Then
            grupp_true = 1
        End If

        My.Application.DoEvents() ' vänta.


    End Sub
    ''' <summary>
    ''' Sign-independent check for runs of exactly eleven hits, judged by
    ''' antal_serie_1x2_uradelvingar_utgangssystem.
    ''' </summary>
    Sub Kontrollera_grupp_elvingar_1x2_urad()

        grupp_true = 0

        Dim len1 As String = "-"

        Dim tecken_1 As Byte = 0
        Dim flagg_radtecken As Byte

        For i As Integer = 1 To spelobjekt ' gå igenom systemet varje rad

            flagg_radtecken = 0

            ' X
            If (utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1") Then
                ' Hit of any sign: append X.
                len1 = len1 & "X"
                flagg_radtecken = 1
            End If

            ' X
            If (utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2") Then
                len1 = len1 & "X"
                flagg_radtecken = 1
            End If

            ' X
            If (utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3") Then
                len1 = len1 & "X"
                flagg_radtecken = 1
            End If


            ' Miss: append a dash.
            If (flagg_radtecken = 0) Then
                len1 = len1 & "-"
            End If
        Next i


        ' Bounds an eleven-run that ends on the final position.
        len1 = len1 & "-" ' efter systemets slut lägger en "-"


        'KONTROLLERA GRUPPENS LÄNGDER
        tecken_1 = tecken_1 + StrCount(len1, "-XXXXXXXXXXX-")


        ' The count of exact eleven-runs is judged for aktivgrupprad.
        If antal_serie_1x2_uradelvingar_utgangssystem(aktivgrupprad, tecken_1) Then
            grupp_true = 1
        End If

        My.Application.DoEvents() ' vänta.


    End Sub
    ''' <summary>
    ''' Sign-independent check for runs of exactly ten hits, judged by
    ''' antal_serie_1x2_uradtiolingar_utgangssystem.
    ''' </summary>
    Sub Kontrollera_grupp_tiolingar_1x2_urad()

        grupp_true = 0

        Dim len1 As String = "-"

        Dim tecken_1 As Byte = 0
        Dim flagg_radtecken As Byte

        For i As Integer = 1 To spelobjekt ' gå igenom systemet varje rad

            flagg_radtecken = 0

            ' X
            If (utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1") Then
                ' Hit of any sign: append X.
                len1 = len1 & "X"
                flagg_radtecken = 1
            End If

            ' X
            If (utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2") Then
                len1 = len1 & "X"
                flagg_radtecken = 1
            End If

            ' X
            If (utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3") Then
                len1 = len1 & "X"
                flagg_radtecken = 1
            End If


            ' Miss: append a dash.
            If (flagg_radtecken = 0) Then
                len1 = len1 & "-"
            End If
        Next i


        ' Trailing sentinel for a ten-run at the end.
        len1 = len1 & "-" ' efter systemets slut lägger en "-"


        'KONTROLLERA GRUPPENS LÄNGDER
        tecken_1 = tecken_1 + StrCount(len1, "-XXXXXXXXXX-")


        ' Only exact ten-runs reach this lookup.
        If antal_serie_1x2_uradtiolingar_utgangssystem(aktivgrupprad, tecken_1) Then
            grupp_true = 1
        End If

        My.Application.DoEvents() ' vänta.


    End Sub
    ''' <summary>
    ''' Sign-independent check for runs of exactly nine hits, judged by
    ''' antal_serie_1x2_uradniolingar_utgangssystem. Unlike Kontrollera_grupp_niolingar_1x2, the
    ''' nine hits may mix signs.
    ''' </summary>
    Sub Kontrollera_grupp_niolingar_1x2_urad()

        grupp_true = 0

        Dim len1 As String = "-"

        Dim tecken_1 As Byte = 0
        Dim flagg_radtecken As Byte

        For i As Integer = 1 To spelobjekt ' gå igenom systemet varje rad

            flagg_radtecken = 0

            ' X
            If (utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1") Then
                ' Hit of any sign: append X.
                len1 = len1 & "X"
                flagg_radtecken = 1
            End If

            ' X
            If (utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2") Then
                len1 = len1 & "X"
                flagg_radtecken = 1
            End If

            ' X
            If (utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3") Then
                len1 = len1 & "X"
                flagg_radtecken = 1
            End If


            ' Miss: append a dash.
            If (flagg_radtecken = 0) Then
                len1 = len1 & "-"
            End If
        Next i


        ' Trailing sentinel for a nine-run at the end.
        len1 = len1 & "-" ' efter systemets slut lägger en "-"


        'KONTROLLERA GRUPPENS LÄNGDER
        tecken_1 = tecken_1 + StrCount(len1, "-XXXXXXXXX-")


        ' The count of exact nine-runs, with signs mixed freely, is judged here.
        If antal_serie_1x2_uradniolingar_utgangssystem(aktivgrupprad, tecken_1) Then
            grupp_true = 1
        End If

        My.Application.DoEvents() ' vänta.


    End Sub

    ''' <summary>
    ''' Sign-independent check for runs of exactly eight hits, judged by
    ''' antal_serie_1x2_uradattlingar_utgangssystem.
    ''' </summary>
    Sub Kontrollera_grupp_attlingar_1x2_urad()

        grupp_true = 0

        Dim len1 As String = "-"

        Dim tecken_1 As Byte = 0
        Dim flagg_radtecken As Byte

        For i As Integer = 1 To spelobjekt ' gå igenom systemet varje rad

            flagg_radtecken = 0

            ' X
            If (utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1") Then
                ' Hit of any sign: append X.
                len1 = len1 & "X"
                flagg_radtecken = 1
            End If

            ' X
            If (utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2") Then
                len1 = len1 & "X"
                flagg_radtecken = 1
            End If

            ' X
            If (utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3") Then
                len1 = len1 & "X"
                flagg_radtecken = 1
            End If


            ' Miss: append a dash.
            If (flagg_radtecken = 0) Then
                len1 = len1 & "-"
            End If
        Next i


        ' Trailing sentinel for an eight-run at the end.
        len1 = len1 & "-" ' efter systemets slut lägger en "-"


        'KONTROLLERA GRUPPENS LÄNGDER
        tecken_1 = tecken_1 + StrCount(len1, "-XXXXXXXX-")


        ' grupp_true becomes 1 only when the lookup accepts the count of exact eight-runs.
        If antal_serie_1x2_uradattlingar_utgangssystem(aktivgrupprad, tecken_1) Then
            grupp_true = 1
        End If

        ' Processes pending UI events before returning to the caller.
        My.Application.DoEvents() ' vänta.


    End Sub

End Class
