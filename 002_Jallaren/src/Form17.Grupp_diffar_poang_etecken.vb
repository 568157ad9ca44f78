Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Media
Imports System.Runtime.CompilerServices

Partial Public Class Form17
    Inherits System.Windows.Forms.Form

#Region "Kontrollfunktioner filterrader 3"

#Region "18-24"
    ''' <summary>
    ''' Counts, over the row's positions, how many of its signs lie in the group's frame (urad) and
    ''' how many are marked in diff_grundram_utgangsram (drad). It then looks up the shifted
    ''' difference in diff_diff to decide grupp_true.
    ''' </summary>
    Public Sub Kontrollera_grupp_tecken_diffar()

        ' vrad is the index into diff_diff. It is derived from drad and urad after the loop.
        Dim vrad As Integer
        Dim urad As Integer
        Dim drad As Integer

        ' grupp_true is the flag shared by every check here. It is cleared first, so a failing row
        ' leaves 0 and only a passing row sets 1.
        grupp_true = 0

        vrad = 0
        urad = 0
        drad = 0

        ' Mid is 1-based, so position i reads the i-th character of the row. A character other
        ' than "1", "2" or "3" adds to neither counter.
        For i As Integer = 1 To spelobjekt
            ' Each position matches at most one of the three digits, so each counter grows by at
            ' most one per position and stays between 0 and spelobjekt.
            If Mid(aktiv_enkelrad_grupp, i, 1) = "1" And utgangssystem(aktivgrupprad, i, 1) = True Then
                urad = urad + 1
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "1" And diff_grundram_utgangsram(aktivgrupprad, i, 1) = True Then
                drad = drad + 1
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "2" And utgangssystem(aktivgrupprad, i, 2) = True Then
                urad = urad + 1
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "2" And diff_grundram_utgangsram(aktivgrupprad, i, 2) = True Then
                drad = drad + 1
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "3" And utgangssystem(aktivgrupprad, i, 3) = True Then
                urad = urad + 1
            End If

            If Mid(aktiv_enkelrad_grupp, i, 1) = "3" And diff_grundram_utgangsram(aktivgrupprad, i, 3) = True Then
                drad = drad + 1
            End If

        Next

        ' Adding 14 keeps the index non-negative as long as urad exceeds drad by at most 14. For
        ' example, urad 9 and drad 6 give vrad 14 + (6 - 9) = 11.
        vrad = 14 + (drad - urad)

        If diff_diff(aktivgrupprad, vrad) = True = True Then
            grupp_true = 1
        End If

        ' Processes pending window messages before returning, so the form can repaint and react to
        ' input.
        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Builds a dash-separated string of sequence types for the row's in-frame signs and sums the
    ''' occurrence counts of every entered sequence type in it. That total indexes
    ''' e_valda_sekvenstypersvarde_utgangsram.
    ''' </summary>
    Public Sub Kontrollera_grupp_u_sekvenser()

        Dim ulosning As Byte
        Dim text As String
        Dim esekvens_facit_txt As String
        Dim etotalt_antal_forekomster_facit As Byte

        Dim felrad As Byte
        Dim enr, ex As Single

        grupp_true = 0

        ' text collects one "-type" token for each position whose row sign lies in the frame.
        text = ""

        For enr = 1 To spelobjekt

            ' felrad counts how many of the three signs at this position are outside the frame. It
            ' is reset for every position.
            felrad = 0

            If utgangssystem(aktivgrupprad, enr, 1) = True Then
                ' The outer If already guarantees the frame test, so only the row's own sign at
                ' this position adds a token.
                If Mid(aktiv_enkelrad_grupp, enr, 1) = "1" And utgangssystem(aktivgrupprad, enr, 1) = True Then
                    text = text & "-" & e_tecken_sekvenstyper_vansterram(aktivgrupprad, 1, enr)
                End If
            Else
                felrad = felrad + 1
            End If

            If utgangssystem(aktivgrupprad, enr, 2) = True Then

                If Mid(aktiv_enkelrad_grupp, enr, 1) = "2" And utgangssystem(aktivgrupprad, enr, 2) = True Then
                    text = text & "-" & e_tecken_sekvenstyper_vansterram(aktivgrupprad, 2, enr)
                End If
            Else
                felrad = felrad + 1
            End If

            If utgangssystem(aktivgrupprad, enr, 3) = True Then
                If Mid(aktiv_enkelrad_grupp, enr, 1) = "3" And utgangssystem(aktivgrupprad, enr, 3) = True Then
                    text = text & "-" & e_tecken_sekvenstyper_vansterram(aktivgrupprad, 3, enr)
                End If
            Else
                felrad = felrad + 1
            End If


            ' A position with all three signs outside the frame adds "--". A position whose row
            ' sign is outside the frame, while another sign is inside it, adds nothing.
            If felrad = 3 Then
                text = text & "--"
            End If
        Next

        ulosning = 0

        ' The trailing dash gives the last token the same right-hand delimiter that every earlier
        ' token gets from its successor.
        text = text & "-"
        For ex = 1 To antal_inmatade_sekvenstypers(aktivgrupprad)
            esekvens_facit_txt = e_esekvensetyper_inmatade(aktivgrupprad, ex)
            ' Adds whatever count XAPI2000.StrCount returns for this entered type, so ulosning
            ' sums across all types rather than counting how many types are present.
            etotalt_antal_forekomster_facit = XAPI2000.StrCount(text, esekvens_facit_txt)
            ulosning = ulosning + etotalt_antal_forekomster_facit
        Next

        ' The summed count is used directly as an index. The check passes only when that entry is
        ' True.
        If e_valda_sekvenstypersvarde_utgangsram(aktivgrupprad, ulosning) = True Then
            grupp_true = 1
        End If
        My.Application.DoEvents()

        If avbryt = True = False Then
            My.Application.DoEvents()
        End If

    End Sub
    ''' <summary>
    ''' Builds the same kind of token string from e_tecken_sekvenstyp_vansterram. It then counts how
    ''' many entered sequence types appear at least once, not how often they occur.
    ''' </summary>
    Public Sub Kontrollera_gruppantal_e_sekvenstyper()

        Dim esekvenstyper_ut As Byte
        Dim text As String
        Dim felrad As Byte
        Dim enr, ex As Single
        Dim scraD As String

        grupp_true = 0

        text = ""
        For enr = 1 To spelobjekt

            felrad = 0

            If utgangssystem(aktivgrupprad, enr, 1) = True Then
                ' Here the frame test is not repeated, because the enclosing If already guarantees
                ' it.
                If Mid(aktiv_enkelrad_grupp, enr, 1) = "1" Then
                    text = text & "-" & e_tecken_sekvenstyp_vansterram(aktivgrupprad, 1, enr)
                End If
            Else
                felrad = felrad + 1
            End If

            If utgangssystem(aktivgrupprad, enr, 2) = True Then

                If Mid(aktiv_enkelrad_grupp, enr, 1) = "2" Then
                    text = text & "-" & e_tecken_sekvenstyp_vansterram(aktivgrupprad, 2, enr)
                End If
            Else
                felrad = felrad + 1
            End If

            If utgangssystem(aktivgrupprad, enr, 3) = True Then

                If Mid(aktiv_enkelrad_grupp, enr, 1) = "3" Then
                    text = text & "-" & e_tecken_sekvenstyp_vansterram(aktivgrupprad, 3, enr)
                End If
            Else
                felrad = felrad + 1
            End If


            If felrad = 3 Then
                text = text & "--"
            End If
        Next

        esekvenstyper_ut = 0

        text = text & "-"

        For ex = 1 To antal_inmatade_sekvenstypoer(aktivgrupprad)
            ' Wrapping the type in asterisks makes Like find it anywhere in text. Characters such
            ' as ?, # or [ inside the type act as Like wildcards, not as literals.
            scraD = "*" & e_esekvensetyp_inmatade(aktivgrupprad, ex) & "*"
            If text Like scraD Then
                ' A type found several times still adds only 1. For example, three entered types
                ' of which two occur give esekvenstyper_ut = 2.
                esekvenstyper_ut = esekvenstyper_ut + 1
            End If

        Next

        My.Application.DoEvents()

        If e_valda_sekvenstypsvarde_utgangsram(aktivgrupprad, esekvenstyper_ut) = True Then
            grupp_true = 1
        End If

        My.Application.DoEvents()

    End Sub
    ''' <summary>
    ''' Sums the point values of the row's in-frame signs. The row passes when the sum has an
    ''' allowed parity and lies within the group's min–max range.
    ''' </summary>
    Public Sub Kontrollera_grupp_tecken_poangsuma()
        Dim utg_summa As Single
        Dim enr As Integer

        grupp_true = 0
        ' Assigning Nothing to a Single sets it to 0.
        utg_summa = Nothing

        For enr = 1 To spelobjekt
            If utgangssystem(aktivgrupprad, enr, 1) = True And Mid(aktiv_enkelrad_grupp, enr, 1) = "1" Then
                ' Val reads the leading number of the stored text and gives 0 when there is none.
                utg_summa = utg_summa + Val(poangsumma_utgangsram(aktivgrupprad, 1, enr))
            End If
            If utgangssystem(aktivgrupprad, enr, 2) = True And Mid(aktiv_enkelrad_grupp, enr, 1) = "2" Then
                utg_summa = utg_summa + Val(poangsumma_utgangsram(aktivgrupprad, 2, enr))
            End If
            If utgangssystem(aktivgrupprad, enr, 3) = True And Mid(aktiv_enkelrad_grupp, enr, 1) = "3" Then
                utg_summa = utg_summa + Val(poangsumma_utgangsram(aktivgrupprad, 3, enr))
            End If
        Next

        ' Nothing compares as 0, so this branch takes even sums. For example, a sum of 8 with
        ' jamna_poang set and a range of 6 to 10 passes.
        If jamna_poang(aktivgrupprad) = True And utg_summa Mod 2 = Nothing Then
            If min_poangsumma_utgangsram(aktivgrupprad) <= utg_summa And max_poangsumma_utgangsram(aktivgrupprad) >= utg_summa Then
                grupp_true = 1
            End If
        End If

        ' With both parity flags set, any whole sum in range passes; with neither set, no sum
        ' passes. A fractional sum such as 7.5 gives 1.5 from Mod and so matches neither branch.
        If ojamna_poang(aktivgrupprad) = True And utg_summa Mod 2 = 1 Then
            If min_poangsumma_utgangsram(aktivgrupprad) <= utg_summa And max_poangsumma_utgangsram(aktivgrupprad) >= utg_summa Then
                grupp_true = 1
            End If
        End If

        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Sums the row's in-frame sign values from two tables separately. It passes when their
    ''' difference lies within the group's range.
    ''' </summary>
    Public Sub Kontrollera_grupp_tecken_ediff()
        Dim ldiffsumma_utg_r1 As Single
        Dim ldiffsumma_utg_r2 As Single
        Dim enr As Integer

        grupp_true = 0

        ldiffsumma_utg_r1 = 0
        ldiffsumma_utg_r2 = 0

        For enr = 1 To spelobjekt
            If utgangssystem(aktivgrupprad, enr, 1) = True And Mid(aktiv_enkelrad_grupp, enr, 1) = "1" Then
                ldiffsumma_utg_r1 = ldiffsumma_utg_r1 + Val(diff_ram1_utgangsram(aktivgrupprad, 1, enr))
            End If
            If utgangssystem(aktivgrupprad, enr, 2) = True And Mid(aktiv_enkelrad_grupp, enr, 1) = "2" Then
                ldiffsumma_utg_r1 = ldiffsumma_utg_r1 + Val(diff_ram1_utgangsram(aktivgrupprad, 2, enr))
            End If
            If utgangssystem(aktivgrupprad, enr, 3) = True And Mid(aktiv_enkelrad_grupp, enr, 1) = "3" Then
                ldiffsumma_utg_r1 = ldiffsumma_utg_r1 + Val(diff_ram1_utgangsram(aktivgrupprad, 3, enr))
            End If
            ' These three tests repeat the ones above, so both sums always cover the same
            ' positions.
            If utgangssystem(aktivgrupprad, enr, 1) = True And Mid(aktiv_enkelrad_grupp, enr, 1) = "1" Then
                ldiffsumma_utg_r2 = ldiffsumma_utg_r2 + Val(diff_ram2_utgangsram(aktivgrupprad, 1, enr))
            End If
            If utgangssystem(aktivgrupprad, enr, 2) = True And Mid(aktiv_enkelrad_grupp, enr, 1) = "2" Then
                ldiffsumma_utg_r2 = ldiffsumma_utg_r2 + Val(diff_ram2_utgangsram(aktivgrupprad, 2, enr))
            End If
            If utgangssystem(aktivgrupprad, enr, 3) = True And Mid(aktiv_enkelrad_grupp, enr, 1) = "3" Then
                ldiffsumma_utg_r2 = ldiffsumma_utg_r2 + Val(diff_ram2_utgangsram(aktivgrupprad, 3, enr))
            End If
        Next


        ' For example, sums of 12 and 9 give 3, which passes when min ≤ 3 ≤ max. A negative
        ' difference passes only if the minimum is negative too.
        If min_diffsumma_utgangsram(aktivgrupprad) <= ldiffsumma_utg_r1 - ldiffsumma_utg_r2 And max_diffsumma_utgangsram(aktivgrupprad) >= ldiffsumma_utg_r1 - ldiffsumma_utg_r2 Then
            grupp_true = 1
        End If


        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Counts the positions where the row's in-frame sign has an e_tecken value marked True in
    ''' e_tecken_tabell_utgangsram. It passes when that count is marked in e_tecken_ratt_utgangsram.
    ''' </summary>
    Public Sub Kontrollera_grupp_etecken()

        grupp_true = 0

        Dim teckenantaL_r As Byte
        Dim enr As Integer

        teckenantaL_r = Nothing

        For enr = 1 To spelobjekt
            If utgangssystem(aktivgrupprad, enr, 1) = True And Mid(aktiv_enkelrad_grupp, enr, 1) = "1" Then
                ' The stored text is converted with Val and used directly as the table index.
                If e_tecken_tabell_utgangsram(aktivgrupprad, Val(e_tecken_utgangsram(aktivgrupprad, 1, enr))) = True Then
                    teckenantaL_r = teckenantaL_r + 1
                End If
            End If

            If utgangssystem(aktivgrupprad, enr, 2) = True And Mid(aktiv_enkelrad_grupp, enr, 1) = "2" Then
                If e_tecken_tabell_utgangsram(aktivgrupprad, Val(e_tecken_utgangsram(aktivgrupprad, 2, enr))) = True Then
                    teckenantaL_r = teckenantaL_r + 1
                End If
            End If

            If utgangssystem(aktivgrupprad, enr, 3) = True And Mid(aktiv_enkelrad_grupp, enr, 1) = "3" Then
                If e_tecken_tabell_utgangsram(aktivgrupprad, Val(e_tecken_utgangsram(aktivgrupprad, 3, enr))) = True Then
                    teckenantaL_r = teckenantaL_r + 1
                End If
            End If
        Next

        ' The count is the index, so a row with no matching sign passes only if entry 0 is True.
        If e_tecken_ratt_utgangsram(aktivgrupprad, teckenantaL_r) = True Then
            grupp_true = 1
        End If

        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Finds the longest run of consecutive positions whose in-frame row sign has a selected follow
    ''' value. It passes when that run length is marked in e_tecken_foljd_ratt_utgangsram.
    ''' </summary>
    Public Sub Kontrollera_grupp_etecken_foljd()
        Dim djnr As Integer
        Dim kolumntotal As Single
        Dim teckenantal_r As Byte
        Dim efoljd_r_rad As Byte

        grupp_true = 0

        ' e_t_r is the length of the run ending at the current position. teckenantal_r keeps the
        ' longest run seen so far.
        Dim e_t_r As Byte
        teckenantal_r = Nothing
        e_t_r = Nothing

        For djnr = 1 To spelobjekt
            ' efoljd_r_rad marks whether this position extends the run. Several matching tests
            ' still set it only to 1.
            efoljd_r_rad = 0

            If utgangssystem(aktivgrupprad, djnr, 1) = True And Mid(aktiv_enkelrad_grupp, djnr, 1) = "1" Then
                If e_tecken_foljd_tabell_utgangsram(aktivgrupprad, Val(e_tecken_foljd_utgangsram(aktivgrupprad, 1, djnr))) = True Then
                    efoljd_r_rad = 1
                End If
            End If

            If utgangssystem(aktivgrupprad, djnr, 2) = True And Mid(aktiv_enkelrad_grupp, djnr, 1) = "2" Then
                If e_tecken_foljd_tabell_utgangsram(aktivgrupprad, Val(e_tecken_foljd_utgangsram(aktivgrupprad, 2, djnr))) = True Then
                    efoljd_r_rad = 1
                End If
            End If

            If utgangssystem(aktivgrupprad, djnr, 3) = True And Mid(aktiv_enkelrad_grupp, djnr, 1) = "3" Then
                If e_tecken_foljd_tabell_utgangsram(aktivgrupprad, Val(e_tecken_foljd_utgangsram(aktivgrupprad, 3, djnr))) = True Then
                    efoljd_r_rad = 1
                End If
            End If

            ' For example, flags 1,1,0,1,1,1 give runs of 2 and 3, so teckenantal_r ends at 3. Any
            ' position outside the frame or not selected resets the run.
            If efoljd_r_rad = 1 Then
                e_t_r = e_t_r + 1
                kolumntotal = kolumntotal + 1
                If e_t_r > teckenantal_r Then teckenantal_r = e_t_r
            Else
                e_t_r = 0
            End If

        Next

        If teckenantal_r < e_t_r Then teckenantal_r = e_t_r

        ' With no matching position the longest run is 0, so entry 0 decides.
        If e_tecken_foljd_ratt_utgangsram(aktivgrupprad, teckenantal_r) = True Then
            grupp_true = 1
        End If

        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' For each active forced filter, walks the filtered rows and counts each row's signs that are
    ''' in the forced group's frame, enabled for that sign and set in grundram. It keeps a row only
    ''' when that count is allowed, packing kept rows to the front of filtreradenkelrad_usystem.
    ''' </summary>
    Public Sub Kontrollera_antalutgangsfilter_aktiva_grupp()
        Dim e_aktiv_grupp_orad As Byte
        Dim aktuell_antalet_kombinationer_utgangsram As Single

        ' antal_tvingat(1) gives the number of active forced filters. aktivt_tvingatfilter(1, i)
        ' gives the group row of the i-th filter.
        For i = 1 To antal_tvingat(1)
            ' Write index for kept rows, restarted for each filter.
            aktuell_antalet_kombinationer_utgangsram = 0
            For ux = 1 To antalet_kombinationer_utgangsram
                e_aktiv_grupp_orad = 0
                For ue = 1 To spelobjekt
                    ' A sign counts only when all four conditions hold: it is in the group's
                    ' frame, enabled in antalutips_utgangssystem_tecken, chosen by the row, and
                    ' set in grundram.
                    If utgangssystem(aktivt_tvingatfilter(1, i), ue, 1) = True And antalutips_utgangssystem_tecken(aktivt_tvingatfilter(1, i), 1) = True And Mid(filtreradenkelrad_usystem(ux), ue, 1) = "1" And grundram(ue, 1) = True Then
                        e_aktiv_grupp_orad = e_aktiv_grupp_orad + 1
                    End If

                    If utgangssystem(aktivt_tvingatfilter(1, i), ue, 2) = True And antalutips_utgangssystem_tecken(aktivt_tvingatfilter(1, i), 2) = True And Mid(filtreradenkelrad_usystem(ux), ue, 1) = "2" And grundram(ue, 2) = True Then
                        e_aktiv_grupp_orad = e_aktiv_grupp_orad + 1
                    End If

                    If utgangssystem(aktivt_tvingatfilter(1, i), ue, 3) = True And antalutips_utgangssystem_tecken(aktivt_tvingatfilter(1, i), 3) = True And Mid(filtreradenkelrad_usystem(ux), ue, 1) = "3" And grundram(ue, 3) = True Then
                        e_aktiv_grupp_orad = e_aktiv_grupp_orad + 1
                    End If

                Next 'ue

                ' The count indexes the allowed-count table. For example, a row with 4 matching
                ' signs stays only if entry 4 is True.
                If antalutips_utgangssystem(aktivt_tvingatfilter(1, i), e_aktiv_grupp_orad) = True Then
                    aktuell_antalet_kombinationer_utgangsram = aktuell_antalet_kombinationer_utgangsram + 1
                    ' The write index never passes ux, so copying in place never overwrites a row
                    ' that has not yet been read.
                    filtreradenkelrad_usystem(aktuell_antalet_kombinationer_utgangsram) = filtreradenkelrad_usystem(ux)
                End If

            Next 'ux
            antalet_kombinationer_utgangsram = aktuell_antalet_kombinationer_utgangsram
        Next 'i

        My.Application.DoEvents()

    End Sub
#End Region
#End Region

End Class
