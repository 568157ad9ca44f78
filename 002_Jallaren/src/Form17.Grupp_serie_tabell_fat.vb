Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counts runs of exactly seven equal outcomes in the active group row and sets grupp_true to 1
    ''' only when e_tecken_ratt_utgangsram_serie_sjulingar_FAT allows that count for aktivgrupprad.
    ''' It reads shared state: aktiv_enkelrad_grupp, aktivgrupprad, spelobjekt, utgangssystem and
    ''' e_tecken_utgangsram_serie_FAT must be set before the call. The caller reads grupp_true
    ''' afterwards. The six methods that follow repeat the same steps for runs of six down to one,
    ''' changing only the patterns and the table.
    ''' </summary>
    Public Sub Kontrollera_grupp_sjulingar_serie_tabell_fat()

        ' Cleared first so that a failed table check leaves 0, since nothing later in the method
        ' sets it back to 0.
        grupp_true = 0
        ' The leading dash also gives a run that starts at the first position the opening dash
        ' that every counted pattern needs.
        Dim sTmp As String = "-" 'Måste finnas minst ett tecken i strängen av någon anledning

        ' There is one copy per outcome digit, so each copy can keep only its own digit before
        ' counting.
        Dim sTmp2 As String = "-"
        Dim sTmp3 As String = "-"

        Dim i As Integer

        ' The Byte is used as the table index below, so the count it holds must stay within 0 to
        ' 255.
        Dim Utgangssystemdubblett As Byte

        Dim temp_ram_serie As String = ""

        Utgangssystemdubblett = 0
        ' Appends one entry per position from 1 to spelobjekt. For a digit 1, 2 or 3 exactly one
        ' of the six tests fires; any other character, or a position past the end of
        ' aktiv_enkelrad_grupp where Mid returns an empty string, adds nothing, so the string can
        ' cover fewer positions than spelobjekt.
        For i = 1 To spelobjekt
            ' The digit at position i selects the outcome column, 1, 2 or 3, for both
            ' utgangssystem and the FAT table.
            If Mid(aktiv_enkelrad_grupp, i, 1) = "1" And utgangssystem(aktivgrupprad, i, 1) = True Then
                temp_ram_serie = temp_ram_serie + e_tecken_utgangsram_serie_FAT(aktivgrupprad, 1, i)
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "2" And utgangssystem(aktivgrupprad, i, 2) = True Then
                temp_ram_serie = temp_ram_serie + e_tecken_utgangsram_serie_FAT(aktivgrupprad, 2, i)
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "3" And utgangssystem(aktivgrupprad, i, 3) = True Then
                temp_ram_serie = temp_ram_serie + e_tecken_utgangsram_serie_FAT(aktivgrupprad, 3, i)
            End If

            ' A chosen outcome that utgangssystem does not allow becomes a dash, so it breaks a
            ' run instead of joining the positions on either side of it.
            If Mid(aktiv_enkelrad_grupp, i, 1) = "1" And utgangssystem(aktivgrupprad, i, 1) = False Then
                temp_ram_serie = temp_ram_serie + "-"
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "2" And utgangssystem(aktivgrupprad, i, 2) = False Then
                temp_ram_serie = temp_ram_serie + "-"
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "3" And utgangssystem(aktivgrupprad, i, 3) = False Then
                temp_ram_serie = temp_ram_serie + "-"
            End If

        Next i

        ' Each copy is now its declared leading dash followed by the whole row.
        sTmp = sTmp + temp_ram_serie
        sTmp2 = sTmp2 + temp_ram_serie
        sTmp3 = sTmp3 + temp_ram_serie

        ' Each copy is passed to StrRep with the two other digits and a dash, so that sTmp is left
        ' with only 1-runs, sTmp2 with only 2-runs and sTmp3 with only 3-runs.
        XAPI2000.StrRep("2", "-", sTmp)
        XAPI2000.StrRep("3", "-", sTmp)

        XAPI2000.StrRep("1", "-", sTmp2)
        XAPI2000.StrRep("3", "-", sTmp2)

        XAPI2000.StrRep("1", "-", sTmp3)
        XAPI2000.StrRep("2", "-", sTmp3)

        ' The closing dash mirrors the opening one: a run that ends at the last position still has
        ' a dash after it to match the pattern.
        sTmp = sTmp + "-"
        sTmp2 = sTmp2 + "-"
        sTmp3 = sTmp3 + "-"

        ' Each pattern is a run fenced by dashes, so only runs of exactly seven count. For
        ' example, "-11111111-" (eight ones) does not contain "-1111111-". Counts from the three
        ' outcomes are summed.
        Dim curKey As Integer = XAPI2000.StrCount(sTmp, "-1111111-")
        curKey = curKey + XAPI2000.StrCount(sTmp2, "-2222222-")
        curKey = curKey + XAPI2000.StrCount(sTmp3, "-3333333-")

        ' Utgangssystemdubblett is always 0 here, so it simply takes curKey; assigning a total
        ' above 255 to the Byte would raise an OverflowException.
        Utgangssystemdubblett = Utgangssystemdubblett + curKey

        ' The run count is the second index, so the table needs an entry for every count that can
        ' occur, starting at 0 for a row with no such run.
        If e_tecken_ratt_utgangsram_serie_sjulingar_FAT(aktivgrupprad, Utgangssystemdubblett) = True Then
            grupp_true = 1
        End If
    End Sub

    ''' <summary>
    ''' Runs the same steps as the seven-run check with patterns of six and the table
    ''' e_tecken_ratt_utgangsram_serie_sexlingar_FAT, leaving grupp_true at 1 only for an allowed
    ''' count.
    ''' </summary>
    Public Sub Kontrollera_grupp_sexlingar_serie_tabell_fat()

        grupp_true = 0
        Dim sTmp As String = "-" 'Måste finnas minst ett tecken i strängen av någon anledning

        Dim sTmp2 As String = "-"
        Dim sTmp3 As String = "-"

        Dim i As Integer

        Dim Utgangssystemdubblett As Byte

        Dim temp_ram_serie As String = ""

        Utgangssystemdubblett = 0
        ' Every allowed position contributes its FAT entry and every disallowed chosen position
        ' contributes a dash, so run boundaries follow both the row and utgangssystem.
        For i = 1 To spelobjekt
            If Mid(aktiv_enkelrad_grupp, i, 1) = "1" And utgangssystem(aktivgrupprad, i, 1) = True Then
                temp_ram_serie = temp_ram_serie + e_tecken_utgangsram_serie_FAT(aktivgrupprad, 1, i)
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "2" And utgangssystem(aktivgrupprad, i, 2) = True Then
                temp_ram_serie = temp_ram_serie + e_tecken_utgangsram_serie_FAT(aktivgrupprad, 2, i)
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "3" And utgangssystem(aktivgrupprad, i, 3) = True Then
                temp_ram_serie = temp_ram_serie + e_tecken_utgangsram_serie_FAT(aktivgrupprad, 3, i)
            End If

            ' Without this dash, positions whose outcome is not allowed would vanish from the
            ' string and could merge two shorter runs into a counted one.
            If Mid(aktiv_enkelrad_grupp, i, 1) = "1" And utgangssystem(aktivgrupprad, i, 1) = False Then
                temp_ram_serie = temp_ram_serie + "-"
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "2" And utgangssystem(aktivgrupprad, i, 2) = False Then
                temp_ram_serie = temp_ram_serie + "-"
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "3" And utgangssystem(aktivgrupprad, i, 3) = False Then
                temp_ram_serie = temp_ram_serie + "-"
            End If

        Next i

        sTmp = sTmp + temp_ram_serie
        sTmp2 = sTmp2 + temp_ram_serie
        sTmp3 = sTmp3 + temp_ram_serie

        ' The other two digits are dashed out in each copy, so a run of 1s next to a run of 2s is
        ' seen as two separate runs.
        XAPI2000.StrRep("2", "-", sTmp)
        XAPI2000.StrRep("3", "-", sTmp)

        XAPI2000.StrRep("1", "-", sTmp2)
        XAPI2000.StrRep("3", "-", sTmp2)

        XAPI2000.StrRep("1", "-", sTmp3)
        XAPI2000.StrRep("2", "-", sTmp3)

        sTmp = sTmp + "-"
        sTmp2 = sTmp2 + "-"
        sTmp3 = sTmp3 + "-"

        ' Only exact runs of six count: a row of seven ones gives "-1111111-", which does not
        ' contain "-111111-".
        Dim curKey As Integer = XAPI2000.StrCount(sTmp, "-111111-")
        curKey = curKey + XAPI2000.StrCount(sTmp2, "-222222-")
        curKey = curKey + XAPI2000.StrCount(sTmp3, "-333333-")

        ' The sum of the three outcome counts becomes the index into the table.
        Utgangssystemdubblett = Utgangssystemdubblett + curKey

        ' An index with no True entry in the table leaves grupp_true at 0.
        If e_tecken_ratt_utgangsram_serie_sexlingar_FAT(aktivgrupprad, Utgangssystemdubblett) = True Then
            grupp_true = 1
        End If
    End Sub

    ''' <summary>
    ''' Runs the same steps with patterns of five, checked against
    ''' e_tecken_ratt_utgangsram_serie_femlingar_FAT.
    ''' </summary>
    Public Sub Kontrollera_grupp_femlingar_serie_tabell_fat()

        grupp_true = 0
        Dim sTmp As String = "-" 'Måste finnas minst ett tecken i strängen av någon anledning

        Dim sTmp2 As String = "-"
        Dim sTmp3 As String = "-"

        Dim i As Integer

        Dim Utgangssystemdubblett As Byte

        Dim temp_ram_serie As String = ""

        Utgangssystemdubblett = 0
        ' The loop builds the row string shared by all three outcome copies below.
        For i = 1 To spelobjekt
            If Mid(aktiv_enkelrad_grupp, i, 1) = "1" And utgangssystem(aktivgrupprad, i, 1) = True Then
                temp_ram_serie = temp_ram_serie + e_tecken_utgangsram_serie_FAT(aktivgrupprad, 1, i)
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "2" And utgangssystem(aktivgrupprad, i, 2) = True Then
                temp_ram_serie = temp_ram_serie + e_tecken_utgangsram_serie_FAT(aktivgrupprad, 2, i)
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "3" And utgangssystem(aktivgrupprad, i, 3) = True Then
                temp_ram_serie = temp_ram_serie + e_tecken_utgangsram_serie_FAT(aktivgrupprad, 3, i)
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "1" And utgangssystem(aktivgrupprad, i, 1) = False Then
                temp_ram_serie = temp_ram_serie + "-"
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "2" And utgangssystem(aktivgrupprad, i, 2) = False Then
                temp_ram_serie = temp_ram_serie + "-"
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "3" And utgangssystem(aktivgrupprad, i, 3) = False Then
                temp_ram_serie = temp_ram_serie + "-"
            End If

        Next i

        ' The three copies start identical and differ only after the StrRep calls.
        sTmp = sTmp + temp_ram_serie
        sTmp2 = sTmp2 + temp_ram_serie
        sTmp3 = sTmp3 + temp_ram_serie

        XAPI2000.StrRep("2", "-", sTmp)
        XAPI2000.StrRep("3", "-", sTmp)

        XAPI2000.StrRep("1", "-", sTmp2)
        XAPI2000.StrRep("3", "-", sTmp2)

        XAPI2000.StrRep("1", "-", sTmp3)
        XAPI2000.StrRep("2", "-", sTmp3)

        ' Trailing dashes let runs at the end of the row match.
        sTmp = sTmp + "-"
        sTmp2 = sTmp2 + "-"
        sTmp3 = sTmp3 + "-"

        ' For example, temp_ram_serie "11111-33333" becomes "-11111-------" in sTmp and
        ' "-------33333-" in sTmp3 once the other digits are dashed out, giving one match each and
        ' a total of 2.
        Dim curKey As Integer = XAPI2000.StrCount(sTmp, "-11111-")
        curKey = curKey + XAPI2000.StrCount(sTmp2, "-22222-")
        curKey = curKey + XAPI2000.StrCount(sTmp3, "-33333-")

        ' The sum is the Byte index into the five-run table.
        Utgangssystemdubblett = Utgangssystemdubblett + curKey

        If e_tecken_ratt_utgangsram_serie_femlingar_FAT(aktivgrupprad, Utgangssystemdubblett) = True Then
            grupp_true = 1
        End If
    End Sub

    ''' <summary>
    ''' Runs the same steps with patterns of four, checked against
    ''' e_tecken_ratt_utgangsram_serie_fyrlingar_FAT.
    ''' </summary>
    Public Sub Kontrollera_grupp_fyrlingar_serie_tabell_fat()

        grupp_true = 0
        Dim sTmp As String = "-" 'Måste finnas minst ett tecken i strängen av någon anledning

        Dim sTmp2 As String = "-"
        Dim sTmp3 As String = "-"

        Dim i As Integer

        Dim Utgangssystemdubblett As Byte

        Dim temp_ram_serie As String = ""

        Utgangssystemdubblett = 0
        For i = 1 To spelobjekt
            If Mid(aktiv_enkelrad_grupp, i, 1) = "1" And utgangssystem(aktivgrupprad, i, 1) = True Then
                temp_ram_serie = temp_ram_serie + e_tecken_utgangsram_serie_FAT(aktivgrupprad, 1, i)
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "2" And utgangssystem(aktivgrupprad, i, 2) = True Then
                temp_ram_serie = temp_ram_serie + e_tecken_utgangsram_serie_FAT(aktivgrupprad, 2, i)
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "3" And utgangssystem(aktivgrupprad, i, 3) = True Then
                temp_ram_serie = temp_ram_serie + e_tecken_utgangsram_serie_FAT(aktivgrupprad, 3, i)
            End If

            ' Outcomes that are chosen but not allowed by utgangssystem are kept as dashes so that
            ' positions stay aligned.
            If Mid(aktiv_enkelrad_grupp, i, 1) = "1" And utgangssystem(aktivgrupprad, i, 1) = False Then
                temp_ram_serie = temp_ram_serie + "-"
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "2" And utgangssystem(aktivgrupprad, i, 2) = False Then
                temp_ram_serie = temp_ram_serie + "-"
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "3" And utgangssystem(aktivgrupprad, i, 3) = False Then
                temp_ram_serie = temp_ram_serie + "-"
            End If

        Next i

        sTmp = sTmp + temp_ram_serie
        sTmp2 = sTmp2 + temp_ram_serie
        sTmp3 = sTmp3 + temp_ram_serie

        XAPI2000.StrRep("2", "-", sTmp)
        XAPI2000.StrRep("3", "-", sTmp)

        XAPI2000.StrRep("1", "-", sTmp2)
        XAPI2000.StrRep("3", "-", sTmp2)

        XAPI2000.StrRep("1", "-", sTmp3)
        XAPI2000.StrRep("2", "-", sTmp3)

        ' Closes each copy so that a final run of four still ends in a dash.
        sTmp = sTmp + "-"
        sTmp2 = sTmp2 + "-"
        sTmp3 = sTmp3 + "-"

        ' Runs longer than four are not counted here, because the pattern needs a dash straight
        ' after the fourth digit.
        Dim curKey As Integer = XAPI2000.StrCount(sTmp, "-1111-")
        curKey = curKey + XAPI2000.StrCount(sTmp2, "-2222-")
        curKey = curKey + XAPI2000.StrCount(sTmp3, "-3333-")

        Utgangssystemdubblett = Utgangssystemdubblett + curKey

        ' grupp_true becomes 1 only when the table marks this count as allowed for the active
        ' group row.
        If e_tecken_ratt_utgangsram_serie_fyrlingar_FAT(aktivgrupprad, Utgangssystemdubblett) = True Then
            grupp_true = 1
        End If
    End Sub

    ''' <summary>
    ''' Runs the same steps with patterns of three, checked against
    ''' e_tecken_ratt_utgangsram_serie_tripplar_FAT.
    ''' </summary>
    Public Sub Kontrollera_grupp_tripplar_serie_tabell_fat()

        grupp_true = 0
        Dim sTmp As String = "-" 'Måste finnas minst ett tecken i strängen av någon anledning

        Dim sTmp2 As String = "-"
        Dim sTmp3 As String = "-"

        Dim i As Integer

        Dim Utgangssystemdubblett As Byte

        Dim temp_ram_serie As String = ""

        Utgangssystemdubblett = 0
        For i = 1 To spelobjekt
            If Mid(aktiv_enkelrad_grupp, i, 1) = "1" And utgangssystem(aktivgrupprad, i, 1) = True Then
                temp_ram_serie = temp_ram_serie + e_tecken_utgangsram_serie_FAT(aktivgrupprad, 1, i)
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "2" And utgangssystem(aktivgrupprad, i, 2) = True Then
                temp_ram_serie = temp_ram_serie + e_tecken_utgangsram_serie_FAT(aktivgrupprad, 2, i)
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "3" And utgangssystem(aktivgrupprad, i, 3) = True Then
                temp_ram_serie = temp_ram_serie + e_tecken_utgangsram_serie_FAT(aktivgrupprad, 3, i)
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "1" And utgangssystem(aktivgrupprad, i, 1) = False Then
                temp_ram_serie = temp_ram_serie + "-"
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "2" And utgangssystem(aktivgrupprad, i, 2) = False Then
                temp_ram_serie = temp_ram_serie + "-"
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "3" And utgangssystem(aktivgrupprad, i, 3) = False Then
                temp_ram_serie = temp_ram_serie + "-"
            End If

        Next i

        ' Every copy gets the same row after its leading dash.
        sTmp = sTmp + temp_ram_serie
        sTmp2 = sTmp2 + temp_ram_serie
        sTmp3 = sTmp3 + temp_ram_serie

        XAPI2000.StrRep("2", "-", sTmp)
        XAPI2000.StrRep("3", "-", sTmp)

        XAPI2000.StrRep("1", "-", sTmp2)
        XAPI2000.StrRep("3", "-", sTmp2)

        XAPI2000.StrRep("1", "-", sTmp3)
        XAPI2000.StrRep("2", "-", sTmp3)

        sTmp = sTmp + "-"
        sTmp2 = sTmp2 + "-"
        sTmp3 = sTmp3 + "-"

        ' For example, "-1111-" holds a run of four and contains no "-111-", so it adds nothing to
        ' the three-run count.
        Dim curKey As Integer = XAPI2000.StrCount(sTmp, "-111-")
        curKey = curKey + XAPI2000.StrCount(sTmp2, "-222-")
        curKey = curKey + XAPI2000.StrCount(sTmp3, "-333-")

        Utgangssystemdubblett = Utgangssystemdubblett + curKey

        ' The run count indexes the three-run table for the active group row.
        If e_tecken_ratt_utgangsram_serie_tripplar_FAT(aktivgrupprad, Utgangssystemdubblett) = True Then
            grupp_true = 1
        End If
    End Sub

    ''' <summary>
    ''' Runs the same steps with patterns of two, checked against
    ''' e_tecken_ratt_utgangsram_serie_dubbletter_FAT.
    ''' </summary>
    Public Sub Kontrollera_grupp_dubbletter_serie_tabell_fat()

        grupp_true = 0
        Dim sTmp As String = "-" 'Måste finnas minst ett tecken i strängen av någon anledning

        Dim sTmp2 As String = "-"
        Dim sTmp3 As String = "-"

        Dim i As Integer

        Dim Utgangssystemdubblett As Byte

        Dim temp_ram_serie As String = ""

        Utgangssystemdubblett = 0
        For i = 1 To spelobjekt
            If Mid(aktiv_enkelrad_grupp, i, 1) = "1" And utgangssystem(aktivgrupprad, i, 1) = True Then
                temp_ram_serie = temp_ram_serie + e_tecken_utgangsram_serie_FAT(aktivgrupprad, 1, i)
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "2" And utgangssystem(aktivgrupprad, i, 2) = True Then
                temp_ram_serie = temp_ram_serie + e_tecken_utgangsram_serie_FAT(aktivgrupprad, 2, i)
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "3" And utgangssystem(aktivgrupprad, i, 3) = True Then
                temp_ram_serie = temp_ram_serie + e_tecken_utgangsram_serie_FAT(aktivgrupprad, 3, i)
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "1" And utgangssystem(aktivgrupprad, i, 1) = False Then
                temp_ram_serie = temp_ram_serie + "-"
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "2" And utgangssystem(aktivgrupprad, i, 2) = False Then
                temp_ram_serie = temp_ram_serie + "-"
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "3" And utgangssystem(aktivgrupprad, i, 3) = False Then
                temp_ram_serie = temp_ram_serie + "-"
            End If

        Next i

        sTmp = sTmp + temp_ram_serie
        sTmp2 = sTmp2 + temp_ram_serie
        sTmp3 = sTmp3 + temp_ram_serie

        ' Each copy keeps only its own digit before the pair patterns are counted.
        XAPI2000.StrRep("2", "-", sTmp)
        XAPI2000.StrRep("3", "-", sTmp)

        XAPI2000.StrRep("1", "-", sTmp2)
        XAPI2000.StrRep("3", "-", sTmp2)

        XAPI2000.StrRep("1", "-", sTmp3)
        XAPI2000.StrRep("2", "-", sTmp3)

        sTmp = sTmp + "-"
        sTmp2 = sTmp2 + "-"
        sTmp3 = sTmp3 + "-"

        ' A pair counts only with a dash on both sides, so three equal outcomes in a row give no
        ' match.
        Dim curKey As Integer = XAPI2000.StrCount(sTmp, "-11-")
        curKey = curKey + XAPI2000.StrCount(sTmp2, "-22-")
        curKey = curKey + XAPI2000.StrCount(sTmp3, "-33-")

        Utgangssystemdubblett = Utgangssystemdubblett + curKey

        ' An allowed pair count sets grupp_true to 1; otherwise it stays 0.
        If e_tecken_ratt_utgangsram_serie_dubbletter_FAT(aktivgrupprad, Utgangssystemdubblett) = True Then
            grupp_true = 1
        End If
    End Sub

    ''' <summary>
    ''' Runs the same steps with patterns of one, checked against
    ''' e_tecken_ratt_utgangsram_serie_singlar_FAT.
    ''' </summary>
    Public Sub Kontrollera_grupp_singlar_serie_tabell_fat()

        grupp_true = 0
        Dim sTmp As String = "-" 'Måste finnas minst ett tecken i strängen av någon anledning

        Dim sTmp2 As String = "-"
        Dim sTmp3 As String = "-"

        Dim i As Integer

        Dim Utgangssystemdubblett As Byte

        Dim temp_ram_serie As String = ""

        Utgangssystemdubblett = 0
        For i = 1 To spelobjekt
            If Mid(aktiv_enkelrad_grupp, i, 1) = "1" And utgangssystem(aktivgrupprad, i, 1) = True Then
                temp_ram_serie = temp_ram_serie + e_tecken_utgangsram_serie_FAT(aktivgrupprad, 1, i)
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "2" And utgangssystem(aktivgrupprad, i, 2) = True Then
                temp_ram_serie = temp_ram_serie + e_tecken_utgangsram_serie_FAT(aktivgrupprad, 2, i)
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "3" And utgangssystem(aktivgrupprad, i, 3) = True Then
                temp_ram_serie = temp_ram_serie + e_tecken_utgangsram_serie_FAT(aktivgrupprad, 3, i)
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "1" And utgangssystem(aktivgrupprad, i, 1) = False Then
                temp_ram_serie = temp_ram_serie + "-"
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "2" And utgangssystem(aktivgrupprad, i, 2) = False Then
                temp_ram_serie = temp_ram_serie + "-"
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "3" And utgangssystem(aktivgrupprad, i, 3) = False Then
                temp_ram_serie = temp_ram_serie + "-"
            End If

        Next i

        ' Single outcomes need dashes on both sides, which the leading dash and the later trailing
        ' dash supply at the ends of the row.
        sTmp = sTmp + temp_ram_serie
        sTmp2 = sTmp2 + temp_ram_serie
        sTmp3 = sTmp3 + temp_ram_serie

        XAPI2000.StrRep("2", "-", sTmp)
        XAPI2000.StrRep("3", "-", sTmp)

        XAPI2000.StrRep("1", "-", sTmp2)
        XAPI2000.StrRep("3", "-", sTmp2)

        XAPI2000.StrRep("1", "-", sTmp3)
        XAPI2000.StrRep("2", "-", sTmp3)

        sTmp = sTmp + "-"
        sTmp2 = sTmp2 + "-"
        sTmp3 = sTmp3 + "-"

        ' A digit counts only when both of its neighbours are dashes, so "-1-" counts while each 1
        ' in "-11-" does not.
        Dim curKey As Integer = XAPI2000.StrCount(sTmp, "-1-")
        curKey = curKey + XAPI2000.StrCount(sTmp2, "-2-")
        curKey = curKey + XAPI2000.StrCount(sTmp3, "-3-")

        Utgangssystemdubblett = Utgangssystemdubblett + curKey

        ' The table must hold an entry for every single-outcome count that can occur.
        If e_tecken_ratt_utgangsram_serie_singlar_FAT(aktivgrupprad, Utgangssystemdubblett) = True Then
            grupp_true = 1
        End If
    End Sub

    ''' <summary>
    ''' Marks each chosen and allowed position as 1 when e_serie_tabell_val selects the series value
    ''' found there, and as a dash otherwise. It then counts runs of exactly thirteen marks and
    ''' checks that count against e_tecken_ratt_utgangsram_serie_trettlingar. Unlike the FAT checks,
    ''' it keeps one string for all outcomes and uses the non-FAT tables.
    ''' </summary>
    Public Sub Kontrollera_grupp_trettlingar_serie_tabell()

        grupp_true = 0
        Dim sTmp As String = "-" 'Måste finnas minst ett tecken i strängen av någon anledning

        Dim i As Integer

        Dim Utgangssystemdubblett As Byte

        Utgangssystemdubblett = 0
        ' Each position adds at most one character, so a row with spelobjekt below 13 can never
        ' hold a run of thirteen.
        For i = 1 To spelobjekt
            ' A chosen outcome that utgangssystem does not allow adds nothing here, so the
            ' positions on either side become neighbours; the FAT checks insert a dash instead.
            If Mid(aktiv_enkelrad_grupp, i, 1) = "1" And utgangssystem(aktivgrupprad, i, 1) = True Then
                ' CInt turns the series entry into the column index for e_serie_tabell_val; if the
                ' entry is text that does not convert, CInt throws InvalidCastException.
                If e_serie_tabell_val(aktivgrupprad, CInt(e_tecken_utgangsram_serie(aktivgrupprad, 1, i))) = True Then
                    sTmp = sTmp + "1"
                Else
                    sTmp = sTmp + "-"
                End If
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "2" And utgangssystem(aktivgrupprad, i, 2) = True Then
                If e_serie_tabell_val(aktivgrupprad, CInt(e_tecken_utgangsram_serie(aktivgrupprad, 2, i))) = True Then
                    sTmp = sTmp + "1"
                Else
                    sTmp = sTmp + "-"
                End If
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "3" And utgangssystem(aktivgrupprad, i, 3) = True Then
                If e_serie_tabell_val(aktivgrupprad, CInt(e_tecken_utgangsram_serie(aktivgrupprad, 3, i))) = True Then
                    sTmp = sTmp + "1"
                Else
                    sTmp = sTmp + "-"
                End If
            End If

        Next i

        ' The closing dash lets a run reaching the end of the string match the pattern.
        sTmp = sTmp + "-"

        ' Only runs of exactly thirteen selected positions count toward the index.
        Utgangssystemdubblett = Utgangssystemdubblett + XAPI2000.StrCount(sTmp, "-1111111111111-")
        ' grupp_true becomes 1 only if the thirteen-run table allows this count for the active
        ' group row.
        If e_tecken_ratt_utgangsram_serie_trettlingar(aktivgrupprad, Utgangssystemdubblett) = True Then
            grupp_true = 1
        End If
    End Sub

    ''' <summary>
    ''' Runs the same marking steps as the thirteen-run check and counts runs of exactly twelve
    ''' marked positions against e_tecken_ratt_utgangsram_serie_tolvingar.
    ''' </summary>
    Public Sub Kontrollera_grupp_tolvingar_serie_tabell()

        grupp_true = 0
        Dim sTmp As String = "-" 'Måste finnas minst ett tecken i strängen av någon anledning

        Dim i As Integer

        Dim Utgangssystemdubblett As Byte

        Utgangssystemdubblett = 0
        For i = 1 To spelobjekt

            ' Only the outcome named by the row digit is tested, and only when utgangssystem
            ' allows it.
            If Mid(aktiv_enkelrad_grupp, i, 1) = "1" And utgangssystem(aktivgrupprad, i, 1) = True Then
                ' A True entry in e_serie_tabell_val for this series value marks the position; any
                ' other value writes a dash that ends the run.
                If e_serie_tabell_val(aktivgrupprad, CInt(e_tecken_utgangsram_serie(aktivgrupprad, 1, i))) = True Then
                    sTmp = sTmp + "1"
                Else
                    sTmp = sTmp + "-"
                End If
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "2" And utgangssystem(aktivgrupprad, i, 2) = True Then
                If e_serie_tabell_val(aktivgrupprad, CInt(e_tecken_utgangsram_serie(aktivgrupprad, 2, i))) = True Then
                    sTmp = sTmp + "1"
                Else
                    sTmp = sTmp + "-"
                End If
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "3" And utgangssystem(aktivgrupprad, i, 3) = True Then
                If e_serie_tabell_val(aktivgrupprad, CInt(e_tecken_utgangsram_serie(aktivgrupprad, 3, i))) = True Then
                    sTmp = sTmp + "1"
                Else
                    sTmp = sTmp + "-"
                End If
            End If

        Next i

        ' Fences the end of the string, just as the leading dash fences its start.
        sTmp = sTmp + "-"
        ' A run of thirteen marks does not contain "-111111111111-", so it does not count here as
        ' a run of twelve.
        Utgangssystemdubblett = Utgangssystemdubblett + XAPI2000.StrCount(sTmp, "-111111111111-")

        ' A count with no True entry in the twelve-run table leaves grupp_true at 0.
        If e_tecken_ratt_utgangsram_serie_tolvingar(aktivgrupprad, Utgangssystemdubblett) = True Then
            grupp_true = 1
        End If
    End Sub
End Class
