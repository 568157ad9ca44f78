Imports System.Data.OleDb
Imports Newtonsoft.Json
Imports System.Math
Partial Public Class Form17
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Decides whether the current single row passes one limit of the active group. Each sub resets
    ''' the shared grupp_true to 0 and sets it to 1 only when the row meets that limit. Every sub
    ''' walks the first spelobjekt characters of aktiv_enkelrad_grupp and uses a pick only where
    ''' utgangssystem(aktivgrupprad, game, sign) is True for the sign the row holds at that game.
    ''' The odds-count sub counts picks inside an odds range, the two product subs compare the
    ''' product of the picks' odds with an exclusive range, and the five series subs count runs of
    ''' one sign of an exact length. Each count or product is checked against limits or tables
    ''' indexed by aktivgrupprad, so the group index, the row string and those tables must be set
    ''' before any sub runs, and the caller reads grupp_true afterwards.
    ''' </summary>
    Sub Kontrollera_grupp_odds_antal()
        Dim e As Single
        Dim o As Single
        ' o counts the qualifying picks. It stays 0 when valdramoddsantal holds neither
        ' "Startodds" nor "Odds", so the table lookup below then uses index 0.
        o = 0
        grupp_true = 0
        For e = 1 To spelobjekt
            ' The odds source is chosen per group: "Startodds" reads TTT and "Odds" reads Odds,
            ' both indexed as (game, sign). The text is compared on every game, though it does not
            ' change inside the loop.
            If valdramoddsantal(aktivgrupprad) = "Startodds" Then
                ' A game adds at most one to o, because the row holds a single sign there, and
                ' that sign must also be in the group's system. Both range ends are inclusive:
                ' with min 1.5 and max 3.0, picks at 1.4, 2.0 and 3.0 give o = 2.
                If (Mid(aktiv_enkelrad_grupp, e, 1) = "1" And utgangssystem(aktivgrupprad, e, 1)) AndAlso (TTT(e, 1) >= CSng(e_min_odds_antal(aktivgrupprad)) And CSng(e_max_odds_antal(aktivgrupprad)) >= TTT(e, 1)) Then
                    o += 1
                End If
                If (Mid(aktiv_enkelrad_grupp, e, 1) = "2" And utgangssystem(aktivgrupprad, e, 2)) AndAlso (TTT(e, 2) >= CSng(e_min_odds_antal(aktivgrupprad)) And CSng(e_max_odds_antal(aktivgrupprad)) >= TTT(e, 2)) Then
                    o += 1
                End If
                If (Mid(aktiv_enkelrad_grupp, e, 1) = "3" And utgangssystem(aktivgrupprad, e, 3)) AndAlso (TTT(e, 3) >= CSng(e_min_odds_antal(aktivgrupprad)) And CSng(e_max_odds_antal(aktivgrupprad)) >= TTT(e, 3)) Then
                    o += 1
                End If
            End If
            ' Same three tests as the Startodds branch, reading the Odds array instead of TTT.
            If valdramoddsantal(aktivgrupprad) = "Odds" Then
                If (Mid(aktiv_enkelrad_grupp, e, 1) = "1" And utgangssystem(aktivgrupprad, e, 1)) AndAlso (Odds(e, 1) >= CSng(e_min_odds_antal(aktivgrupprad)) And CSng(e_max_odds_antal(aktivgrupprad)) >= Odds(e, 1)) Then
                    o += 1
                End If
                If (Mid(aktiv_enkelrad_grupp, e, 1) = "2" And utgangssystem(aktivgrupprad, e, 2)) AndAlso (Odds(e, 2) >= CSng(e_min_odds_antal(aktivgrupprad)) And CSng(e_max_odds_antal(aktivgrupprad)) >= Odds(e, 2)) Then
                    o += 1
                End If
                If (Mid(aktiv_enkelrad_grupp, e, 1) = "3" And utgangssystem(aktivgrupprad, e, 3)) AndAlso (Odds(e, 3) >= CSng(e_min_odds_antal(aktivgrupprad)) And CSng(e_max_odds_antal(aktivgrupprad)) >= Odds(e, 3)) Then
                    o += 1
                End If
            End If
        Next e
        ' The count is the second index of e_odds_antal_ratt_utgangsram, so that table needs a
        ' slot for every count from 0 to spelobjekt. A True entry at that count passes the row.
        If e_odds_antal_ratt_utgangsram(aktivgrupprad, o) = True Then
            grupp_true = 1
        End If
        ' Pending window messages are processed so the form stays responsive during long runs.
        ' grupp_true is already decided at this point, so leaving on avbryt does not change the
        ' result.
        My.Application.DoEvents()
        If avbryt = True Then Exit Sub
    End Sub


    ''' <summary>
    ''' Multiplies the TTT odds of the row's picks that are in the group's system, and passes the
    ''' row when the product lies strictly between the group's min and max.
    ''' </summary>
    Sub Kontrollera_grupp_produkt()
        Dim produktensumma As Single
        Dim e As Single
        grupp_true = 0
        ' With On Error Resume Next, any failing statement, such as an out-of-range array index,
        ' is skipped and the sub carries on. A failed multiply therefore leaves the product as it
        ' was.
        On Error Resume Next
        ' Starting at 1 makes picks outside the system neutral. If no pick is in the system, the
        ' product stays 1, which passes only when min < 1 < max.
        produktensumma = 1
        ' Example: picks in the system with TTT 2.0, 1.5 and 3.0 give 2.0 × 1.5 × 3.0 = 9.0. The
        ' product is a Single, so long rows of high odds lose precision in the low digits.
        For e = 1 To spelobjekt
            If Mid(aktiv_enkelrad_grupp, e, 1) = "1" And utgangssystem(aktivgrupprad, e, 1) = True Then
                produktensumma = produktensumma * TTT(e, 1)
            End If
            If Mid(aktiv_enkelrad_grupp, e, 1) = "2" And utgangssystem(aktivgrupprad, e, 2) = True Then
                produktensumma = produktensumma * TTT(e, 2)
            End If
            If Mid(aktiv_enkelrad_grupp, e, 1) = "3" And utgangssystem(aktivgrupprad, e, 3) = True Then
                produktensumma = produktensumma * TTT(e, 3)
            End If
        Next e
        ' Cancel is checked before the comparison, so a cancelled run leaves grupp_true at 0
        ' whatever the row's product is.
        Application.DoEvents()
        If avbryt = True Then Exit Sub

        ' Both bounds are exclusive: with min 9 and max 20, a product of exactly 9.0 fails while
        ' 9.5 passes.
        If produkt_min_filtrering(aktivgrupprad) < produktensumma And produkt_max_filtrering(aktivgrupprad) > produktensumma Then
            grupp_true = 1
        End If

    End Sub
    ''' <summary>
    ''' Same product test as Kontrollera_grupp_produkt, but over the Odds array and against the
    ''' separate limits produkt_min_filtrering_odds and produkt_max_filtrering_odds.
    ''' </summary>
    Sub Kontrollera_grupp_produkt_odds()
        Dim produktensumma As Single
        grupp_true = 0
        On Error Resume Next
        produktensumma = 1
        Dim i As Single
        For i = 1 To spelobjekt
            If Mid(aktiv_enkelrad_grupp, i, 1) = "1" And utgangssystem(aktivgrupprad, i, 1) = True Then
                    produktensumma = produktensumma * Odds(i, 1)
                End If
                If Mid(aktiv_enkelrad_grupp, i, 1) = "2" And utgangssystem(aktivgrupprad, i, 2) = True Then
                    produktensumma = produktensumma * Odds(i, 2)
                End If
                If Mid(aktiv_enkelrad_grupp, i, 1) = "3" And utgangssystem(aktivgrupprad, i, 3) = True Then
                    produktensumma = produktensumma * Odds(i, 3)
                End If
            Next i
        Application.DoEvents()
        If avbryt = True Then Exit Sub
        ' The bounds are exclusive here as well, so a product equal to either limit fails.
        If produkt_min_filtrering_odds(aktivgrupprad) < produktensumma And produkt_max_filtrering_odds(aktivgrupprad) > produktensumma Then
            grupp_true = 1
        End If
    End Sub

    ''' <summary>
    ''' Counts runs of exactly thirteen consecutive equal signs and passes the row when
    ''' e_tecken_ratt_utgangsram_serie_trettlingar_FAT allows that count for the group. The other
    ''' four series subs repeat these steps with a different run length and table.
    ''' </summary>
    Sub Kontrollera_grupp_trettlingar_serie_tabell_fat()
        Dim e_tecken_ratt1 As String
        Dim e_tecken_ratt2 As String
        Dim e_tecken_ratt3 As String
        Dim systemratt1_utgangssystem As Byte
        Dim aktivsystemutgangssystem As String
        Dim e As Integer
        grupp_true = 0
        e_tecken_ratt1 = "-"
        e_tecken_ratt2 = "-"
        e_tecken_ratt3 = "-"
        ' aktivsystemutgangssystem collects one entry per game. The three copies built from it
        ' start with a dash, so a run that begins at the first game has a boundary on its left.
        aktivsystemutgangssystem = ""
        systemratt1_utgangssystem = 0
        For e = 1 To spelobjekt
            ' A pick in the system contributes the group's e_tecken_utgangsram_serie_FAT value for
            ' that sign and game, not the row's own sign, so that table decides which games can
            ' join a run.
            If Mid(aktiv_enkelrad_grupp, e, 1) = "1" And utgangssystem(aktivgrupprad, e, 1) = True Then aktivsystemutgangssystem += e_tecken_utgangsram_serie_FAT(aktivgrupprad, 1, e)
            If Mid(aktiv_enkelrad_grupp, e, 1) = "2" And utgangssystem(aktivgrupprad, e, 2) = True Then aktivsystemutgangssystem += e_tecken_utgangsram_serie_FAT(aktivgrupprad, 2, e)
            If Mid(aktiv_enkelrad_grupp, e, 1) = "3" And utgangssystem(aktivgrupprad, e, 3) = True Then aktivsystemutgangssystem += e_tecken_utgangsram_serie_FAT(aktivgrupprad, 3, e)
            ' A pick outside the system adds a dash, which breaks any run through this game.
            If Mid(aktiv_enkelrad_grupp, e, 1) = "1" And utgangssystem(aktivgrupprad, e, 1) = False Then aktivsystemutgangssystem += "-"
            If Mid(aktiv_enkelrad_grupp, e, 1) = "2" And utgangssystem(aktivgrupprad, e, 2) = False Then aktivsystemutgangssystem += "-"
            If Mid(aktiv_enkelrad_grupp, e, 1) = "3" And utgangssystem(aktivgrupprad, e, 3) = False Then aktivsystemutgangssystem += "-"
        Next e
        ' Each copy is tested for one sign. The StrRep calls below pass it the other two digits
        ' together with a dash, and the copy is then searched for a run of its own digit.
        e_tecken_ratt1 += aktivsystemutgangssystem
        e_tecken_ratt2 += aktivsystemutgangssystem
        e_tecken_ratt3 += aktivsystemutgangssystem
        XAPI2000.StrRep("2", "-", e_tecken_ratt1)
        XAPI2000.StrRep("3", "-", e_tecken_ratt1)

        XAPI2000.StrRep("1", "-", e_tecken_ratt2)
        XAPI2000.StrRep("3", "-", e_tecken_ratt2)

        XAPI2000.StrRep("1", "-", e_tecken_ratt3)
        XAPI2000.StrRep("2", "-", e_tecken_ratt3)
        ' The closing dash bounds a run that reaches the last game, so the dash-framed patterns
        ' below can also match at the end of the row.
        e_tecken_ratt1 += "-"
        e_tecken_ratt2 += "-"
        e_tecken_ratt3 += "-"

        ' Each pattern is thirteen equal digits between dashes, so a longer run of that digit does
        ' not match it. Example: if copy 1 reads -1111111111111-, the count is 1, while a run of
        ' fourteen 1s gives 0. The counter starts at 0, so its value is just the sum of the three
        ' counts.
        systemratt1_utgangssystem = systemratt1_utgangssystem + (XAPI2000.StrCount(e_tecken_ratt1, "-1111111111111-") + XAPI2000.StrCount(e_tecken_ratt2, "-2222222222222-") + XAPI2000.StrCount(e_tecken_ratt3, "-3333333333333-"))
        ' The summed count indexes the group's table, which therefore needs an entry for every
        ' count that can occur. This sub has no error handler, so a count outside the table raises
        ' to the caller.
        If e_tecken_ratt_utgangsram_serie_trettlingar_FAT(aktivgrupprad, systemratt1_utgangssystem) = True Then
            grupp_true = 1
        End If
    End Sub
    ''' <summary>
    ''' Same construction as the thirteen-run check, counting runs of exactly twelve and looking the
    ''' count up in e_tecken_ratt_utgangsram_serie_tolvingar_FAT.
    ''' </summary>
    Sub Kontrollera_grupp_tolvingar_serie_tabell_fat()
        Dim e_tecken_ratt1 As String
        Dim e_tecken_ratt2 As String
        Dim e_tecken_ratt3 As String
        Dim systemratt1_utgangssystem As Byte
        Dim aktivsystemutgangssystem As String
        Dim e As Integer
        grupp_true = 0
        e_tecken_ratt1 = "-"
        e_tecken_ratt2 = "-"
        e_tecken_ratt3 = "-"
        aktivsystemutgangssystem = ""
        systemratt1_utgangssystem = 0
        For e = 1 To spelobjekt
            If Mid(aktiv_enkelrad_grupp, e, 1) = "1" And utgangssystem(aktivgrupprad, e, 1) = True Then aktivsystemutgangssystem += e_tecken_utgangsram_serie_FAT(aktivgrupprad, 1, e)
            If Mid(aktiv_enkelrad_grupp, e, 1) = "2" And utgangssystem(aktivgrupprad, e, 2) = True Then aktivsystemutgangssystem += e_tecken_utgangsram_serie_FAT(aktivgrupprad, 2, e)
            If Mid(aktiv_enkelrad_grupp, e, 1) = "3" And utgangssystem(aktivgrupprad, e, 3) = True Then aktivsystemutgangssystem += e_tecken_utgangsram_serie_FAT(aktivgrupprad, 3, e)
            If Mid(aktiv_enkelrad_grupp, e, 1) = "1" And utgangssystem(aktivgrupprad, e, 1) = False Then aktivsystemutgangssystem += "-"
            If Mid(aktiv_enkelrad_grupp, e, 1) = "2" And utgangssystem(aktivgrupprad, e, 2) = False Then aktivsystemutgangssystem += "-"
            If Mid(aktiv_enkelrad_grupp, e, 1) = "3" And utgangssystem(aktivgrupprad, e, 3) = False Then aktivsystemutgangssystem += "-"
        Next e
        e_tecken_ratt1 += aktivsystemutgangssystem
        e_tecken_ratt2 += aktivsystemutgangssystem
        e_tecken_ratt3 += aktivsystemutgangssystem
        XAPI2000.StrRep("2", "-", e_tecken_ratt1)
        XAPI2000.StrRep("3", "-", e_tecken_ratt1)

        XAPI2000.StrRep("1", "-", e_tecken_ratt2)
        XAPI2000.StrRep("3", "-", e_tecken_ratt2)

        XAPI2000.StrRep("1", "-", e_tecken_ratt3)
        XAPI2000.StrRep("2", "-", e_tecken_ratt3)
        e_tecken_ratt1 += "-"
        e_tecken_ratt2 += "-"
        e_tecken_ratt3 += "-"

        ' A run of thirteen equal signs has no twelve of them framed by dashes on both sides, so
        ' it adds nothing here. Only runs of exactly twelve are counted.
        systemratt1_utgangssystem = systemratt1_utgangssystem + (XAPI2000.StrCount(e_tecken_ratt1, "-111111111111-") + XAPI2000.StrCount(e_tecken_ratt2, "-222222222222-") + XAPI2000.StrCount(e_tecken_ratt3, "-333333333333-"))
        If e_tecken_ratt_utgangsram_serie_tolvingar_FAT(aktivgrupprad, systemratt1_utgangssystem) = True Then
            grupp_true = 1
        End If
    End Sub
    ''' <summary>
    ''' Counts runs of exactly eleven equal signs and checks the count against
    ''' e_tecken_ratt_utgangsram_serie_elvingar_FAT.
    ''' </summary>
    Sub Kontrollera_grupp_elvingar_serie_tabell_fat()
        Dim e_tecken_ratt1 As String
        Dim e_tecken_ratt2 As String
        Dim e_tecken_ratt3 As String
        Dim systemratt1_utgangssystem As Byte
        Dim aktivsystemutgangssystem As String
        Dim e As Integer
        grupp_true = 0
        e_tecken_ratt1 = "-"
        e_tecken_ratt2 = "-"
        e_tecken_ratt3 = "-"
        aktivsystemutgangssystem = ""
        systemratt1_utgangssystem = 0
        For e = 1 To spelobjekt
            If Mid(aktiv_enkelrad_grupp, e, 1) = "1" And utgangssystem(aktivgrupprad, e, 1) = True Then aktivsystemutgangssystem += e_tecken_utgangsram_serie_FAT(aktivgrupprad, 1, e)
            If Mid(aktiv_enkelrad_grupp, e, 1) = "2" And utgangssystem(aktivgrupprad, e, 2) = True Then aktivsystemutgangssystem += e_tecken_utgangsram_serie_FAT(aktivgrupprad, 2, e)
            If Mid(aktiv_enkelrad_grupp, e, 1) = "3" And utgangssystem(aktivgrupprad, e, 3) = True Then aktivsystemutgangssystem += e_tecken_utgangsram_serie_FAT(aktivgrupprad, 3, e)
            If Mid(aktiv_enkelrad_grupp, e, 1) = "1" And utgangssystem(aktivgrupprad, e, 1) = False Then aktivsystemutgangssystem += "-"
            If Mid(aktiv_enkelrad_grupp, e, 1) = "2" And utgangssystem(aktivgrupprad, e, 2) = False Then aktivsystemutgangssystem += "-"
            If Mid(aktiv_enkelrad_grupp, e, 1) = "3" And utgangssystem(aktivgrupprad, e, 3) = False Then aktivsystemutgangssystem += "-"
        Next e
        e_tecken_ratt1 += aktivsystemutgangssystem
        e_tecken_ratt2 += aktivsystemutgangssystem
        e_tecken_ratt3 += aktivsystemutgangssystem
        XAPI2000.StrRep("2", "-", e_tecken_ratt1)
        XAPI2000.StrRep("3", "-", e_tecken_ratt1)

        XAPI2000.StrRep("1", "-", e_tecken_ratt2)
        XAPI2000.StrRep("3", "-", e_tecken_ratt2)

        XAPI2000.StrRep("1", "-", e_tecken_ratt3)
        XAPI2000.StrRep("2", "-", e_tecken_ratt3)
        e_tecken_ratt1 += "-"
        e_tecken_ratt2 += "-"
        e_tecken_ratt3 += "-"

        ' Counts from all three signs are summed into one number, so the table lookup cannot tell
        ' which sign the runs were of.
        systemratt1_utgangssystem = systemratt1_utgangssystem + (XAPI2000.StrCount(e_tecken_ratt1, "-11111111111-") + XAPI2000.StrCount(e_tecken_ratt2, "-22222222222-") + XAPI2000.StrCount(e_tecken_ratt3, "-33333333333-"))
        If e_tecken_ratt_utgangsram_serie_elvingar_FAT(aktivgrupprad, systemratt1_utgangssystem) = True Then
            grupp_true = 1
        End If
    End Sub

    ''' <summary>
    ''' Counts runs of exactly ten equal signs and checks the count against
    ''' e_tecken_ratt_utgangsram_serie_tiolingar_FAT.
    ''' </summary>
    Sub Kontrollera_grupp_tiolingar_serie_tabell_fat()
        Dim e_tecken_ratt1 As String
        Dim e_tecken_ratt2 As String
        Dim e_tecken_ratt3 As String
        Dim systemratt1_utgangssystem As Byte
        Dim aktivsystemutgangssystem As String
        Dim e As Integer
        grupp_true = 0
        e_tecken_ratt1 = "-"
        e_tecken_ratt2 = "-"
        e_tecken_ratt3 = "-"
        aktivsystemutgangssystem = ""
        systemratt1_utgangssystem = 0
        For e = 1 To spelobjekt
            If Mid(aktiv_enkelrad_grupp, e, 1) = "1" And utgangssystem(aktivgrupprad, e, 1) = True Then aktivsystemutgangssystem += e_tecken_utgangsram_serie_FAT(aktivgrupprad, 1, e)
            If Mid(aktiv_enkelrad_grupp, e, 1) = "2" And utgangssystem(aktivgrupprad, e, 2) = True Then aktivsystemutgangssystem += e_tecken_utgangsram_serie_FAT(aktivgrupprad, 2, e)
            If Mid(aktiv_enkelrad_grupp, e, 1) = "3" And utgangssystem(aktivgrupprad, e, 3) = True Then aktivsystemutgangssystem += e_tecken_utgangsram_serie_FAT(aktivgrupprad, 3, e)
            If Mid(aktiv_enkelrad_grupp, e, 1) = "1" And utgangssystem(aktivgrupprad, e, 1) = False Then aktivsystemutgangssystem += "-"
            If Mid(aktiv_enkelrad_grupp, e, 1) = "2" And utgangssystem(aktivgrupprad, e, 2) = False Then aktivsystemutgangssystem += "-"
            If Mid(aktiv_enkelrad_grupp, e, 1) = "3" And utgangssystem(aktivgrupprad, e, 3) = False Then aktivsystemutgangssystem += "-"
        Next e
        e_tecken_ratt1 += aktivsystemutgangssystem
        e_tecken_ratt2 += aktivsystemutgangssystem
        e_tecken_ratt3 += aktivsystemutgangssystem
        XAPI2000.StrRep("2", "-", e_tecken_ratt1)
        XAPI2000.StrRep("3", "-", e_tecken_ratt1)

        XAPI2000.StrRep("1", "-", e_tecken_ratt2)
        XAPI2000.StrRep("3", "-", e_tecken_ratt2)

        XAPI2000.StrRep("1", "-", e_tecken_ratt3)
        XAPI2000.StrRep("2", "-", e_tecken_ratt3)
        e_tecken_ratt1 += "-"
        e_tecken_ratt2 += "-"
        e_tecken_ratt3 += "-"

        ' Example: if copy 2 reads -2222222222-- after the replacements, the pattern -2222222222-
        ' matches once and the count is 1.
        systemratt1_utgangssystem = systemratt1_utgangssystem + (XAPI2000.StrCount(e_tecken_ratt1, "-1111111111-") + XAPI2000.StrCount(e_tecken_ratt2, "-2222222222-") + XAPI2000.StrCount(e_tecken_ratt3, "-3333333333-"))
        If e_tecken_ratt_utgangsram_serie_tiolingar_FAT(aktivgrupprad, systemratt1_utgangssystem) = True Then
            grupp_true = 1
        End If
    End Sub

    ''' <summary>
    ''' Counts runs of exactly nine equal signs and checks the count against
    ''' e_tecken_ratt_utgangsram_serie_niolingar_FAT.
    ''' </summary>
    Sub Kontrollera_grupp_niolingar_serie_tabell_fat()
        Dim e_tecken_ratt1 As String
        Dim e_tecken_ratt2 As String
        Dim e_tecken_ratt3 As String
        Dim systemratt1_utgangssystem As Byte
        Dim aktivsystemutgangssystem As String
        Dim e As Integer
        grupp_true = 0
        e_tecken_ratt1 = "-"
        e_tecken_ratt2 = "-"
        e_tecken_ratt3 = "-"
        aktivsystemutgangssystem = ""
        systemratt1_utgangssystem = 0
        For e = 1 To spelobjekt
            If Mid(aktiv_enkelrad_grupp, e, 1) = "1" And utgangssystem(aktivgrupprad, e, 1) = True Then aktivsystemutgangssystem += e_tecken_utgangsram_serie_FAT(aktivgrupprad, 1, e)
            If Mid(aktiv_enkelrad_grupp, e, 1) = "2" And utgangssystem(aktivgrupprad, e, 2) = True Then aktivsystemutgangssystem += e_tecken_utgangsram_serie_FAT(aktivgrupprad, 2, e)
            If Mid(aktiv_enkelrad_grupp, e, 1) = "3" And utgangssystem(aktivgrupprad, e, 3) = True Then aktivsystemutgangssystem += e_tecken_utgangsram_serie_FAT(aktivgrupprad, 3, e)
            If Mid(aktiv_enkelrad_grupp, e, 1) = "1" And utgangssystem(aktivgrupprad, e, 1) = False Then aktivsystemutgangssystem += "-"
            If Mid(aktiv_enkelrad_grupp, e, 1) = "2" And utgangssystem(aktivgrupprad, e, 2) = False Then aktivsystemutgangssystem += "-"
            If Mid(aktiv_enkelrad_grupp, e, 1) = "3" And utgangssystem(aktivgrupprad, e, 3) = False Then aktivsystemutgangssystem += "-"
        Next e
        e_tecken_ratt1 += aktivsystemutgangssystem
        e_tecken_ratt2 += aktivsystemutgangssystem
        e_tecken_ratt3 += aktivsystemutgangssystem
        XAPI2000.StrRep("2", "-", e_tecken_ratt1)
        XAPI2000.StrRep("3", "-", e_tecken_ratt1)

        XAPI2000.StrRep("1", "-", e_tecken_ratt2)
        XAPI2000.StrRep("3", "-", e_tecken_ratt2)

        XAPI2000.StrRep("1", "-", e_tecken_ratt3)
        XAPI2000.StrRep("2", "-", e_tecken_ratt3)
        e_tecken_ratt1 += "-"
        e_tecken_ratt2 += "-"
        e_tecken_ratt3 += "-"

        ' A run of nine is found only when dashes sit on both sides of it. A game outside the
        ' system, which became a dash in the build loop, therefore ends a run just as a different
        ' sign does.
        systemratt1_utgangssystem = systemratt1_utgangssystem + (XAPI2000.StrCount(e_tecken_ratt1, "-111111111-") + XAPI2000.StrCount(e_tecken_ratt2, "-222222222-") + XAPI2000.StrCount(e_tecken_ratt3, "-333333333-"))
        If e_tecken_ratt_utgangsram_serie_niolingar_FAT(aktivgrupprad, systemratt1_utgangssystem) = True Then
            grupp_true = 1
        End If
    End Sub
    ''' <summary>
    ''' Counts runs of exactly eight equal signs, the shortest length checked here, and checks the
    ''' count against e_tecken_ratt_utgangsram_serie_attlingar_FAT.
    ''' </summary>
    Sub Kontrollera_grupp_attlingar_serie_tabell_fat()
        Dim e_tecken_ratt1 As String
        Dim e_tecken_ratt2 As String
        Dim e_tecken_ratt3 As String
        Dim systemratt1_utgangssystem As Byte
        Dim aktivsystemutgangssystem As String
        Dim e As Integer
        grupp_true = 0
        e_tecken_ratt1 = "-"
        e_tecken_ratt2 = "-"
        e_tecken_ratt3 = "-"
        aktivsystemutgangssystem = ""
        systemratt1_utgangssystem = 0
        For e = 1 To spelobjekt
            If Mid(aktiv_enkelrad_grupp, e, 1) = "1" And utgangssystem(aktivgrupprad, e, 1) = True Then aktivsystemutgangssystem += e_tecken_utgangsram_serie_FAT(aktivgrupprad, 1, e)
            If Mid(aktiv_enkelrad_grupp, e, 1) = "2" And utgangssystem(aktivgrupprad, e, 2) = True Then aktivsystemutgangssystem += e_tecken_utgangsram_serie_FAT(aktivgrupprad, 2, e)
            If Mid(aktiv_enkelrad_grupp, e, 1) = "3" And utgangssystem(aktivgrupprad, e, 3) = True Then aktivsystemutgangssystem += e_tecken_utgangsram_serie_FAT(aktivgrupprad, 3, e)
            If Mid(aktiv_enkelrad_grupp, e, 1) = "1" And utgangssystem(aktivgrupprad, e, 1) = False Then aktivsystemutgangssystem += "-"
            If Mid(aktiv_enkelrad_grupp, e, 1) = "2" And utgangssystem(aktivgrupprad, e, 2) = False Then aktivsystemutgangssystem += "-"
            If Mid(aktiv_enkelrad_grupp, e, 1) = "3" And utgangssystem(aktivgrupprad, e, 3) = False Then aktivsystemutgangssystem += "-"
        Next e
        e_tecken_ratt1 += aktivsystemutgangssystem
        e_tecken_ratt2 += aktivsystemutgangssystem
        e_tecken_ratt3 += aktivsystemutgangssystem
        XAPI2000.StrRep("2", "-", e_tecken_ratt1)
        XAPI2000.StrRep("3", "-", e_tecken_ratt1)

        XAPI2000.StrRep("1", "-", e_tecken_ratt2)
        XAPI2000.StrRep("3", "-", e_tecken_ratt2)

        XAPI2000.StrRep("1", "-", e_tecken_ratt3)
        XAPI2000.StrRep("2", "-", e_tecken_ratt3)
        e_tecken_ratt1 += "-"
        e_tecken_ratt2 += "-"
        e_tecken_ratt3 += "-"

        ' Example: a copy reading -111111111----- holds nine 1s in a row, so -11111111- is not
        ' found and the count is 0. That run is counted by the nine-run check instead.
        systemratt1_utgangssystem = systemratt1_utgangssystem + (XAPI2000.StrCount(e_tecken_ratt1, "-11111111-") + XAPI2000.StrCount(e_tecken_ratt2, "-22222222-") + XAPI2000.StrCount(e_tecken_ratt3, "-33333333-"))
        If e_tecken_ratt_utgangsram_serie_attlingar_FAT(aktivgrupprad, systemratt1_utgangssystem) = True Then
            grupp_true = 1
        End If
    End Sub
End Class
