Imports System.Data.OleDb
Imports Newtonsoft

Partial Public Class Form17
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Counts runs of exactly two consecutive positions where the base system (utgangssystem for
    ''' row aktivgrupprad) holds the digit the active row plays at that position. grupp_true is set
    ''' to 1 only when antaldubbletter_utgangssystem accepts that count, and otherwise stays 0.
    ''' </summary>
    Sub Kontrollera_grupp_tecken_dubletter()
        Dim antalX As Byte
        Dim i As Integer
        Dim arbetssträng As String
        Dim sant1, sant2, sant3 As Boolean

        grupp_true = 0
        ' The leading "-" and the one added after the loop close off runs at both ends, so "-XX-"
        ' also matches a double at the first or last position but never part of a longer run.
        ' Example: with spelobjekt = 7 and positions 2, 3, 5, 6 and 7 covered, the string is
        ' "--XX-XXX-", which holds one "-XX-" and one "-XXX-".
        arbetssträng = "-"

        For i = 1 To spelobjekt
            sant1 = False
            sant2 = False
            sant3 = False
            ' A position gets X only when the base system has the flag for the row's own digit
            ' there; a digit other than 1 to 3 always gives "-".
            If utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1" Then
                sant1 = True
            End If
            If utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2" Then
                sant2 = True
            End If
            If utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3" Then
                sant3 = True
            End If
            If sant1 = True Or sant2 = True Or sant3 = True Then
                arbetssträng = arbetssträng & "X"
            Else
                arbetssträng = arbetssträng & "-"
            End If
        Next
        arbetssträng = arbetssträng & "-"

        antalX = XAPI2000.StrCount(arbetssträng, "-XX-")

        If antaldubbletter_utgangssystem(aktivgrupprad, antalX) = True Then
            grupp_true = 1
        End If
        ' Lets the form process pending window messages; grupp_true is already final at this
        ' point.
        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Uses the same X/- marking as the doubles check, but counts runs of exactly three covered
    ''' positions and asks antaltripplar_utgangssystem.
    ''' </summary>
    Sub Kontrollera_grupp_tecken_tripplar()
        Dim antalX As Byte
        Dim i As Integer
        Dim arbetssträng As String
        Dim sant1, sant2, sant3 As Boolean

        grupp_true = 0
        arbetssträng = "-"

        For i = 1 To spelobjekt
            sant1 = False
            sant2 = False
            sant3 = False
            If utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1" Then
                sant1 = True
            End If
            If utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2" Then
                sant2 = True
            End If
            If utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3" Then
                sant3 = True
            End If
            If sant1 = True Or sant2 = True Or sant3 = True Then
                arbetssträng = arbetssträng & "X"
            Else
                arbetssträng = arbetssträng & "-"
            End If
        Next

        arbetssträng = arbetssträng & "-"
        ' The end sentinels keep a run of four or more covered positions from matching "-XXX-".
        antalX = XAPI2000.StrCount(arbetssträng, "-XXX-")

        If antaltripplar_utgangssystem(aktivgrupprad, antalX) = True Then
            grupp_true = 1
        End If
        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Counts distinct ordered digit pairs on adjacent positions where both positions are covered,
    ''' then asks antal2tkn_utgangssystem. A repeated pair adds nothing: a fully covered "1111"
    ''' gives (1,1) three times and a count of 1, while "112" gives (1,1) and (1,2) and a count of
    ''' 2.
    ''' </summary>
    Sub Kontrollera_grupp_tecken_2tkn()
        Dim i, fv, bv As Byte
        ' Indexed by digit value 0 to 3 and created fresh on each call, so pairs seen for an
        ' earlier row are not carried over.
        Dim sekvens(3, 3) As Boolean

        grupp_true = 0

        Dim antal2tkn As Byte
        antal2tkn = 0

        For i = 1 To spelobjekt - 1
            ' Val turns the digits into numbers that are used only to index sekvens; coverage is
            ' tested separately through fv2 and bv2.
            fv = Val(Mid(aktiv_enkelrad_grupp, i, 1))
            bv = Val(Mid(aktiv_enkelrad_grupp, i + 1, 1))
            Dim fv2, bv2 As Boolean
            fv2 = False
            bv2 = False

            If utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1" Then fv2 = True
            If utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2" Then fv2 = True
            If utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3" Then fv2 = True
            If utgangssystem(aktivgrupprad, i + 1, 1) And Mid(aktiv_enkelrad_grupp, i + 1, 1) = "1" Then bv2 = True
            If utgangssystem(aktivgrupprad, i + 1, 2) And Mid(aktiv_enkelrad_grupp, i + 1, 1) = "2" Then bv2 = True
            If utgangssystem(aktivgrupprad, i + 1, 3) And Mid(aktiv_enkelrad_grupp, i + 1, 1) = "3" Then bv2 = True

            If fv2 = True And bv2 = True And sekvens(fv, bv) = False Then
                sekvens(fv, bv) = True
                antal2tkn = antal2tkn + 1
            End If
        Next

        If antal2tkn_utgangssystem(aktivgrupprad, antal2tkn) = True Then
            grupp_true = 1
        End If
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Does the same as the pair check over windows of three adjacent positions: each distinct
    ''' covered digit triple counts once, and antal3tkn_utgangssystem decides.
    ''' </summary>
    Sub Kontrollera_grupp_tecken_3tkn()
        Dim fv, antal3tkn As Byte
        antal3tkn = 0
        Dim sekvens(3, 3, 3) As Boolean
        grupp_true = 0

        ReDim sekvens(3, 3, 3)

        For fv = 1 To spelobjekt - 2
            Dim tkn1 As Byte = Val(Mid(aktiv_enkelrad_grupp, fv, 1))
            Dim tkn2 As Byte = Val(Mid(aktiv_enkelrad_grupp, fv + 1, 1))
            Dim tkn3 As Byte = Val(Mid(aktiv_enkelrad_grupp, fv + 2, 1))
            Dim tk1, tk2, tk3 As Boolean
            tk1 = False
            tk2 = False
            tk3 = False

            If utgangssystem(aktivgrupprad, fv, 1) And Mid(aktiv_enkelrad_grupp, fv, 1) = "1" Then tk1 = True
            If utgangssystem(aktivgrupprad, fv, 2) And Mid(aktiv_enkelrad_grupp, fv, 1) = "2" Then tk1 = True
            If utgangssystem(aktivgrupprad, fv, 3) And Mid(aktiv_enkelrad_grupp, fv, 1) = "3" Then tk1 = True
            If utgangssystem(aktivgrupprad, fv + 1, 1) And Mid(aktiv_enkelrad_grupp, fv + 1, 1) = "1" Then tk2 = True
            If utgangssystem(aktivgrupprad, fv + 1, 2) And Mid(aktiv_enkelrad_grupp, fv + 1, 1) = "2" Then tk2 = True
            If utgangssystem(aktivgrupprad, fv + 1, 3) And Mid(aktiv_enkelrad_grupp, fv + 1, 1) = "3" Then tk2 = True
            If utgangssystem(aktivgrupprad, fv + 2, 1) And Mid(aktiv_enkelrad_grupp, fv + 2, 1) = "1" Then tk3 = True
            If utgangssystem(aktivgrupprad, fv + 2, 2) And Mid(aktiv_enkelrad_grupp, fv + 2, 1) = "2" Then tk3 = True
            If utgangssystem(aktivgrupprad, fv + 2, 3) And Mid(aktiv_enkelrad_grupp, fv + 2, 1) = "3" Then tk3 = True

            ' A window with any uncovered position neither counts nor marks its triple as seen, so
            ' that triple can still count later in a fully covered window.
            If tk1 = True And tk2 = True And tk3 = True And sekvens(tkn1, tkn2, tkn3) = False Then
                sekvens(tkn1, tkn2, tkn3) = True
                antal3tkn = antal3tkn + 1
            End If
        Next
        If antal3tkn_utgangssystem(aktivgrupprad, antal3tkn) = True Then
            grupp_true = 1
        End If
        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Four-position version of the same rule: it counts distinct digit quadruples on consecutive
    ''' covered positions and asks antal4tkn_utgangssystem.
    ''' </summary>
    Sub Kontrollera_grupp_tecken_4tkn()
        Dim fv, antal As Byte
        antal = 0

        Dim tkn1, tkn2, tkn3, tkn4 As Byte

        Dim sekvens(3, 3, 3, 3) As Boolean
        grupp_true = 0
        ReDim sekvens(3, 3, 3, 3)

        For fv = 1 To spelobjekt - 3
            tkn1 = Val(Mid(aktiv_enkelrad_grupp, fv, 1))
            tkn2 = Val(Mid(aktiv_enkelrad_grupp, fv + 1, 1))
            tkn3 = Val(Mid(aktiv_enkelrad_grupp, fv + 2, 1))
            tkn4 = Val(Mid(aktiv_enkelrad_grupp, fv + 3, 1))
            Dim tk1, tk2, tk3, tk4 As Boolean
            tk1 = False
            tk2 = False
            tk3 = False
            tk4 = False

            If utgangssystem(aktivgrupprad, fv, 1) And Mid(aktiv_enkelrad_grupp, fv, 1) = "1" Then tk1 = True
            If utgangssystem(aktivgrupprad, fv, 2) And Mid(aktiv_enkelrad_grupp, fv, 1) = "2" Then tk1 = True
            If utgangssystem(aktivgrupprad, fv, 3) And Mid(aktiv_enkelrad_grupp, fv, 1) = "3" Then tk1 = True

            If utgangssystem(aktivgrupprad, fv + 1, 1) And Mid(aktiv_enkelrad_grupp, fv + 1, 1) = "1" Then tk2 = True
            If utgangssystem(aktivgrupprad, fv + 1, 2) And Mid(aktiv_enkelrad_grupp, fv + 1, 1) = "2" Then tk2 = True
            If utgangssystem(aktivgrupprad, fv + 1, 3) And Mid(aktiv_enkelrad_grupp, fv + 1, 1) = "3" Then tk2 = True

            If utgangssystem(aktivgrupprad, fv + 2, 1) And Mid(aktiv_enkelrad_grupp, fv + 2, 1) = "1" Then tk3 = True
            If utgangssystem(aktivgrupprad, fv + 2, 2) And Mid(aktiv_enkelrad_grupp, fv + 2, 1) = "2" Then tk3 = True
            If utgangssystem(aktivgrupprad, fv + 2, 3) And Mid(aktiv_enkelrad_grupp, fv + 2, 1) = "3" Then tk3 = True

            If utgangssystem(aktivgrupprad, fv + 3, 1) And Mid(aktiv_enkelrad_grupp, fv + 3, 1) = "1" Then tk4 = True
            If utgangssystem(aktivgrupprad, fv + 3, 2) And Mid(aktiv_enkelrad_grupp, fv + 3, 1) = "2" Then tk4 = True
            If utgangssystem(aktivgrupprad, fv + 3, 3) And Mid(aktiv_enkelrad_grupp, fv + 3, 1) = "3" Then tk4 = True

            If tk1 = True And tk2 = True And tk3 = True And tk4 = True And sekvens(tkn1, tkn2, tkn3, tkn4) = False Then
                sekvens(tkn1, tkn2, tkn3, tkn4) = True
                antal = antal + 1
            End If

        Next
        If antal4tkn_utgangssystem(aktivgrupprad, antal) = True Then
            grupp_true = 1
        End If
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Counts how many separate runs of covered positions the row has and tests that number with
    ''' antaluppkomster_utgangssystem. Example: coverage "XX-X-XXX" becomes "-XX-X-XXX", which has
    ''' three matches of "-X".
    ''' </summary>
    Sub Kontrollera_grupp_tecken_uppkomster()
        Dim antalX As Byte
        Dim i As Integer
        Dim arbetssträng As String

        grupp_true = 0
        ' The string is a leading "-" plus a copy of the row, so position i is character i + 1.
        ' Each digit is overwritten in place with X when covered and with "-" when not.
        arbetssträng = "-" & aktiv_enkelrad_grupp

        antalX = 0

        For i = 1 To spelobjekt
            ' When the base system covers no digit at this position, the "-" written here keeps
            ' the three digit checks below from matching.
            If utgangssystem(aktivgrupprad, i, 1) = False And utgangssystem(aktivgrupprad, i, 2) = False And utgangssystem(aktivgrupprad, i, 3) = False Then Mid(arbetssträng, i + 1, 1) = "-"
            If Mid(arbetssträng, i + 1, 1) = "1" Then
                If utgangssystem(aktivgrupprad, i, 1) = True Then
                    Mid(arbetssträng, i + 1, 1) = "X"
                Else
                    Mid(arbetssträng, i + 1, 1) = "-"
                End If
            End If

            If Mid(arbetssträng, i + 1, 1) = "2" Then
                If utgangssystem(aktivgrupprad, i, 2) = True Then
                    Mid(arbetssträng, i + 1, 1) = "X"
                Else
                    Mid(arbetssträng, i + 1, 1) = "-"
                End If
            End If

            If Mid(arbetssträng, i + 1, 1) = "3" Then
                If utgangssystem(aktivgrupprad, i, 3) = True Then
                    Mid(arbetssträng, i + 1, 1) = "X"
                Else
                    Mid(arbetssträng, i + 1, 1) = "-"
                End If
            End If

        Next

        ' "-X" marks the start of each run. The leading "-" lets a run that begins at position 1
        ' count, and no trailing sentinel is needed.
        antalX = XAPI2000.StrCount(arbetssträng, "-X")

        If antaluppkomster_utgangssystem(aktivgrupprad, antalX) = True Then
            grupp_true = 1
        End If
        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Counts covered positions separately per digit (ett for "1", två for "2", tre for "3") and
    ''' passes the three counts to sorterade_kombinationer_utgangssystem. Uncovered positions add to
    ''' none of them.
    ''' </summary>
    Sub Kontrollera_grupp_tecken_kombinationer()
        Dim utan, ett, två, tre As Byte

        grupp_true = 0

        utan = 0
        ett = 0
        två = 0
        tre = 0

        For i As Integer = 1 To spelobjekt

            If utgangssystem(aktivgrupprad, i, 1) = True And Mid(aktiv_enkelrad_grupp, i, 1) = "1" Then
                ett = ett + 1
            End If

            If utgangssystem(aktivgrupprad, i, 2) = True And Mid(aktiv_enkelrad_grupp, i, 1) = "2" Then
                två = två + 1
            End If

            If utgangssystem(aktivgrupprad, i, 3) = True And Mid(aktiv_enkelrad_grupp, i, 1) = "3" Then
                tre = tre + 1
            End If
        Next i

        Dim sant As Byte
        sant = 1

        If sorterade_kombinationer_utgangssystem(aktivgrupprad, ett, två, tre) = False Then sant = 0

        If sant = 1 Then
            grupp_true = 1
        End If
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Builds the covered row as signs, writing digit 1 as "1", 2 as "X", 3 as "2" and an uncovered
    ''' position as "-". It then counts how many of the group's filter patterns occur anywhere in
    ''' that string, each at most once, and checks the count with antal_filtertyper_utgangsram.
    ''' </summary>
    Sub Kontrollera_grupp_tecken_sekvenstyper()
        Dim spelomgang, i As Integer
        Dim arbetssträng As String
        Dim tecken As String
        grupp_true = 0

        ' Fifteen dashes come before the signs, so a pattern that starts with up to fifteen "-"
        ' can still match a sign at position 1.
        arbetssträng = "---------------"

        For i = 1 To spelobjekt

            tecken = "-"

            If utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1" Then
                tecken = "1"
            End If
            If utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2" Then
                tecken = "X"
            End If
            If utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3" Then
                tecken = "2"
            End If
            arbetssträng = arbetssträng & tecken
        Next

        Dim arbetsdelssträng As String

        Dim antal_förekomster As Integer
        antal_förekomster = 0

        For spelomgang = 1 To antal_filtertyp_utgangsram(aktivgrupprad)
            ' The pattern is uppercased to match the "X" signs and wrapped in "*" so Like finds it
            ' anywhere. Characters such as "?", "#" and "[" inside it keep their Like meaning.
            arbetsdelssträng = "*" & UCase(filtertyp_utgangsram(aktivgrupprad, spelomgang)) & "*"

            If arbetssträng Like arbetsdelssträng Then
                antal_förekomster = antal_förekomster + 1
            End If
            My.Application.DoEvents()
        Next spelomgang

        If antal_filtertyper_utgangsram(aktivgrupprad, antal_förekomster) = True Then
            grupp_true = 1
        End If
        My.Application.DoEvents()
    End Sub


    ''' <summary>
    ''' Builds the same sign string with no padding and adds up the occurrences of every sequence
    ''' type as counted by StrCount. antal_sekvenstyper_utgangsram then checks the total.
    ''' </summary>
    Sub Kontrollera_grupp_tecken_sekvenser()
        Dim spelomgang, i As Integer

        Dim arbetssträng, arbetsdelssträng, tecken As String

        grupp_true = 0

        tecken = ""

        arbetssträng = ""


        For i = 1 To spelobjekt

            tecken = "-"

            If utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1" Then
                tecken = "1"
            End If
            If utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2" Then
                tecken = "X"
            End If
            If utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3" Then
                tecken = "2"
            End If
            arbetssträng = arbetssträng & tecken
        Next

        Dim antal_förekomster As Integer
        antal_förekomster = 0

        For spelomgang = 1 To antal_sekvenstyp_utgangsram(aktivgrupprad)
            arbetsdelssträng = UCase(sekvenstyp_utgangsram(aktivgrupprad, spelomgang))

            ' Here the type is not wrapped in "*", unlike the pattern checks.
            antal_förekomster = antal_förekomster + XAPI2000.StrCount(arbetssträng, arbetsdelssträng)

        Next spelomgang

        If antal_sekvenstyper_utgangsram(aktivgrupprad, antal_förekomster) = True Then
            grupp_true = 1
        End If
        My.Application.DoEvents()

    End Sub
    ''' <summary>
    ''' A mirrored type counts once when both it and its reverse occur in the sign string, which has
    ''' "-" at each end. Example: type "1X" counts for row "1X1" ("-1X1-" holds both "1X" and "X1")
    ''' but not for "1X2".
    ''' </summary>
    Sub Kontrollera_grupp_tecken_inverstyper()
        Dim spelomgang, i As Integer

        Dim arbetssträng, arbetsdelssträng, tecken As String

        grupp_true = 0

        arbetssträng = "-"


        For i = 1 To spelobjekt

            tecken = "-"

            If utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1" Then
                tecken = "1"
            End If
            If utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2" Then
                tecken = "X"
            End If
            If utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3" Then
                tecken = "2"
            End If

            arbetssträng = arbetssträng & tecken
        Next
        arbetssträng = arbetssträng & "-"

        Dim antal_förekomster As Integer
        antal_förekomster = 0

        For spelomgang = 1 To antal_inverstyp_utgangsram(aktivgrupprad)
            arbetsdelssträng = "*" & UCase(inverstyper_utgangsram(aktivgrupprad, spelomgang)) & "*"

            ' StrReverse of "*1X*" is "*X1*", so the wildcards stay at both ends and only the type
            ' itself is mirrored.
            If arbetssträng Like arbetsdelssträng AndAlso arbetssträng Like StrReverse(arbetsdelssträng) Then

                antal_förekomster = antal_förekomster + 1
            End If

        Next spelomgang

        If antal_inverstyper_utgangsram(aktivgrupprad, antal_förekomster) = True Then
            grupp_true = 1
        End If
        My.Application.DoEvents()

    End Sub
    ''' <summary>
    ''' Works like the mirrored-type check but adds occurrences. For each type found in both the
    ''' framed sign string and its reverse, it adds what StrCount finds for the type in the reversed
    ''' string, and antal_inversertyper_utgangsram checks the total.
    ''' </summary>
    Sub Kontrollera_grupp_tecken_inverser()
        Dim spelomgang, i As Integer

        Dim arbetssträng, tecken As String

        grupp_true = 0

        arbetssträng = "-"

        For i = 1 To spelobjekt

            tecken = "-"

            If utgangssystem(aktivgrupprad, i, 1) And Mid(aktiv_enkelrad_grupp, i, 1) = "1" Then
                tecken = "1"
            End If
            If utgangssystem(aktivgrupprad, i, 2) And Mid(aktiv_enkelrad_grupp, i, 1) = "2" Then
                tecken = "X"
            End If
            If utgangssystem(aktivgrupprad, i, 3) And Mid(aktiv_enkelrad_grupp, i, 1) = "3" Then
                tecken = "2"
            End If

            arbetssträng = arbetssträng & tecken
        Next
        arbetssträng = arbetssträng & "-"

        Dim antal_förekomster As Integer
        antal_förekomster = 0

        Dim arbetsdelssträng As String
        Dim arbetsdelssträng2

        For spelomgang = 1 To antal_inverser_utgangsram(aktivgrupprad)
            arbetsdelssträng = UCase(inverser_utgangsram(aktivgrupprad, spelomgang))

            arbetsdelssträng2 = "*" & UCase(inverser_utgangsram(aktivgrupprad, spelomgang)) & "*"

            ' Matching the type against the reversed string is the same as finding the reversed
            ' type in the string, so both the type and its mirror must be present.
            If arbetssträng Like arbetsdelssträng2 = True And StrReverse(arbetssträng) Like arbetsdelssträng2 = True Then

                antal_förekomster = antal_förekomster + XAPI2000.StrCount(StrReverse(arbetssträng), arbetsdelssträng)

            End If
        Next spelomgang

        If antal_inversertyper_utgangsram(aktivgrupprad, antal_förekomster) = True Then
            grupp_true = 1
        End If
        My.Application.DoEvents()
    End Sub

End Class
