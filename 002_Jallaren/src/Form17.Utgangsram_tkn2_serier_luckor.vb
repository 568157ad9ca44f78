Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Filter group 7. For each active base system, a row is scored by how many distinct ordered
    ''' sign pairs it has on neighbouring positions where the system allows both signs. The row is
    ''' kept only if antal2tkn_utgangssystem marks that count as accepted. Kept rows are packed to
    ''' the front of filtreradenkelrad_usystem, and antalet_kombinationer_utgangsram shrinks to
    ''' their number, so each system scans only what the previous one left.
    ''' </summary>
    Sub Kontrollera_antal_2tkn()
        'Kontrollerar om 2 tkn är upprepning i utgångsram
        Dim s, rad, u1, u2 As Byte
        Dim e1, e2 As Byte
        Dim sa_antal As Single
        Dim y As Single
        ' Indexed by the two signs' digit values. Signs 1 to 3 are used, so a row can reach at
        ' most nine distinct pairs.
        Dim k_vektor(3, 3) As Boolean
        ' Each pass keeps a row based only on that row and one system, so the final kept set is
        ' the same in any order of systems. Only the per-pass counts in the table depend on the
        ' order.
        For y = 1 To antal_tvingat(7)
            sa_antal = 0
            For x = 1 To antalet_kombinationer_utgangsram
                s = 0
                ' A fresh table for every row, so pairs seen in one row do not hide the same pair
                ' in the next.
                k_vektor = New Boolean(3, 3) {}
                ' Stops one short of spelobjekt because each step reads positions rad and rad + 1.
                ' Example with every sign allowed: row "1213" gives pairs (1,2), (2,1), (1,3), so
                ' s = 3. Row "1212" gives (1,2), (2,1), (1,2), and the repeat is not counted, so s
                ' = 2.
                For rad = 1 To spelobjekt - 1
                    u1 = Val(Mid(filtreradenkelrad_usystem(x), rad, 1))
                    u2 = Val(Mid(filtreradenkelrad_usystem(x), rad + 1, 1))
                    e1 = 0 : e2 = 0
                    ' e1 and e2 are set only when the row's sign at that position is one the base
                    ' system allows there. A pair with either sign outside the system is never
                    ' counted.
                    If utgangssystem(aktivt_tvingatfilter(7, y), rad, 1) And Mid(filtreradenkelrad_usystem(x), rad, 1) = "1" Then e1 = 1
                    If utgangssystem(aktivt_tvingatfilter(7, y), rad, 2) And Mid(filtreradenkelrad_usystem(x), rad, 1) = "2" Then e1 = 1
                    If utgangssystem(aktivt_tvingatfilter(7, y), rad, 3) And Mid(filtreradenkelrad_usystem(x), rad, 1) = "3" Then e1 = 1
                    If utgangssystem(aktivt_tvingatfilter(7, y), rad + 1, 1) And Mid(filtreradenkelrad_usystem(x), rad + 1, 1) = "1" Then e2 = 1
                    If utgangssystem(aktivt_tvingatfilter(7, y), rad + 1, 2) And Mid(filtreradenkelrad_usystem(x), rad + 1, 1) = "2" Then e2 = 1
                    If utgangssystem(aktivt_tvingatfilter(7, y), rad + 1, 3) And Mid(filtreradenkelrad_usystem(x), rad + 1, 1) = "3" Then e2 = 1
                    ' The table entry is checked before s is raised, so s counts kinds of pairs,
                    ' not occurrences.
                    If e1 = 1 And e2 = 1 And k_vektor(u1, u2) = False Then
                        k_vektor(u1, u2) = True
                        s = s + 1
                    End If
                Next
                ' sa_antal never exceeds x, so writing the kept row at index sa_antal only
                ' overwrites rows already read. The list is compacted in place without a second
                ' array.
                If antal2tkn_utgangssystem(aktivt_tvingatfilter(7, y), s) Then
                    sa_antal = sa_antal + 1
                    filtreradenkelrad_usystem(sa_antal) = filtreradenkelrad_usystem(x)
                End If
            Next
            ' Progress advances once per base system tested, not once per row.
            testade_utgangsrader = testade_utgangsrader + 1
            ' Shows two decimals by truncation. For example, 3 of 8 tested gives Int(3750) / 100 =
            ' 37.5 %.
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"

            ' Columns: 0 filter kind, 1 base system number, 2 rows kept, 3 percent kept of the
            ' count before this pass, 4 rows removed, 5 percent removed, 6 percent kept of
            ' antalet_kombinationer_grundram_fast.
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-2-tkn"
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(7, y)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = sa_antal
            ' Uses the count from before this pass, so these cells must be filled before
            ' antalet_kombinationer_utgangsram is overwritten below. Example: 200 rows before and
            ' 50 kept give 25 here and 75 in column 5.
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * sa_antal / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - sa_antal
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - sa_antal) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (sa_antal / antalet_kombinationer_grundram_fast)) / 100
            ' From here on only the kept rows are scanned. Once this reaches zero, later passes
            ' loop over nothing and keep zero.
            antalet_kombinationer_utgangsram = sa_antal

            ' Lets the form repaint the label and table between passes during the long run.
            My.Application.DoEvents()
        Next

    End Sub
    ''' <summary>
    ''' Filter group 6. A position is marked X when the row's sign there is allowed by the base
    ''' system, enabled for triples in antaltripplar_utgangssystem_tecken and allowed in grundram.
    ''' Runs of exactly three marks are then counted, and the row is kept if
    ''' antaltripplar_utgangssystem accepts that count. Rows are packed and the count shrinks as in
    ''' the pair filter.
    ''' </summary>
    Sub Kontrollera_antal_tripplar()
        'Kontrollera antalet rader innehållande tripplar
        Dim tripp As Byte
        Dim s As String
        Dim u_system_antal_tripplar As Byte
        Dim kombination_antal_tripplar As Single
        kombination_antal_tripplar = 0

        For loopindex1 = 1 To antal_tvingat(6)
            kombination_antal_tripplar = 0
            For loopindex2 = 1 To antalet_kombinationer_utgangsram
                ' This leading "-" and the one appended after the loop bound the row at both ends.
                ' A run that starts at the first position or ends at the last still matches the
                ' pattern.
                s = "-"

                For loopindex5 = 1 To spelobjekt
                    tripp = 0
                    ' All four conditions must hold. A sign the base system allows but that is not
                    ' enabled for triples breaks a run just like a sign the system does not allow.
                    If utgangssystem(aktivt_tvingatfilter(6, loopindex1), loopindex5, 1) And antaltripplar_utgangssystem_tecken(aktivt_tvingatfilter(6, loopindex1), 1) And Mid(filtreradenkelrad_usystem(loopindex2), loopindex5, 1) = "1" And grundram(loopindex5, 1) Then tripp = 1
                    If utgangssystem(aktivt_tvingatfilter(6, loopindex1), loopindex5, 2) And antaltripplar_utgangssystem_tecken(aktivt_tvingatfilter(6, loopindex1), 2) And Mid(filtreradenkelrad_usystem(loopindex2), loopindex5, 1) = "2" And grundram(loopindex5, 2) Then tripp = 1
                    If utgangssystem(aktivt_tvingatfilter(6, loopindex1), loopindex5, 3) And antaltripplar_utgangssystem_tecken(aktivt_tvingatfilter(6, loopindex1), 3) And Mid(filtreradenkelrad_usystem(loopindex2), loopindex5, 1) = "3" And grundram(loopindex5, 3) Then tripp = 1

                    If tripp = 1 Then
                        s = s & "X"
                    Else
                        s = s & "-"
                    End If
                Next
                s = s & "-"
                ' The pattern needs a "-" on both sides, so runs of two or four marks never match
                ' it. Example: marks XXX-XXXX give "-XXX-XXXX-", and only the first run fits.
                u_system_antal_tripplar = XAPI2000.StrCount(s, "-XXX-")
                If antaltripplar_utgangssystem(aktivt_tvingatfilter(6, loopindex1), u_system_antal_tripplar) Then
                    kombination_antal_tripplar = kombination_antal_tripplar + 1
                    ' Same in-place packing as in the pair filter: the write index never passes
                    ' loopindex2.
                    filtreradenkelrad_usystem(kombination_antal_tripplar) = filtreradenkelrad_usystem(loopindex2)
                End If
                ' Called once per row here, so the form also stays responsive inside a pass.
                My.Application.DoEvents()
            Next
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-tripplar"
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(6, loopindex1)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = kombination_antal_tripplar
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * kombination_antal_tripplar / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - kombination_antal_tripplar
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - kombination_antal_tripplar) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (kombination_antal_tripplar / antalet_kombinationer_grundram_fast)) / 100
            ' The next group's filters start from this reduced list.
            antalet_kombinationer_utgangsram = kombination_antal_tripplar
            My.Application.DoEvents()
        Next
    End Sub
    ''' <summary>
    ''' Filter group 5. Marking works as for triples but uses antaldubbletter_utgangssystem_tecken
    ''' and has no grundram check. The filter counts runs of exactly two marks and tests that count
    ''' against antaldubbletter_utgangssystem.
    ''' </summary>
    Sub Kontrollera_antal_dubbletter()
        'Kontrollera om antal dubbletter
        Dim dubl As Byte
        Dim s As String
        Dim u_system_antal_dubbletter As Byte
        Dim kombination_antal_dubbletter As Single
        kombination_antal_dubbletter = 0

        For loopindex1 = 1 To antal_tvingat(5)
            kombination_antal_dubbletter = 0
            For loopindex2 = 1 To antalet_kombinationer_utgangsram
                s = "-"

                For loopindex5 = 1 To spelobjekt
                    dubl = 0
                    If utgangssystem(aktivt_tvingatfilter(5, loopindex1), loopindex5, 1) And antaldubbletter_utgangssystem_tecken(aktivt_tvingatfilter(5, loopindex1), 1) And Mid(filtreradenkelrad_usystem(loopindex2), loopindex5, 1) = "1" Then dubl = 1
                    If utgangssystem(aktivt_tvingatfilter(5, loopindex1), loopindex5, 2) And antaldubbletter_utgangssystem_tecken(aktivt_tvingatfilter(5, loopindex1), 2) And Mid(filtreradenkelrad_usystem(loopindex2), loopindex5, 1) = "2" Then dubl = 1
                    If utgangssystem(aktivt_tvingatfilter(5, loopindex1), loopindex5, 3) And antaldubbletter_utgangssystem_tecken(aktivt_tvingatfilter(5, loopindex1), 3) And Mid(filtreradenkelrad_usystem(loopindex2), loopindex5, 1) = "3" Then dubl = 1

                    If dubl = 1 Then
                        s = s & "X"
                    Else
                        s = s & "-"
                    End If
                Next
                s = s & "-"
                ' Example: marks X-XX-XXX give "-X-XX-XXX-". Only the middle pair has a "-" on
                ' both sides, so the row counts one double; the single and the triple do not
                ' match.
                u_system_antal_dubbletter = XAPI2000.StrCount(s, "-XX-")
                If antaldubbletter_utgangssystem(aktivt_tvingatfilter(5, loopindex1), u_system_antal_dubbletter) Then
                    kombination_antal_dubbletter = kombination_antal_dubbletter + 1
                    ' Kept rows overwrite only positions already read, as above.
                    filtreradenkelrad_usystem(kombination_antal_dubbletter) = filtreradenkelrad_usystem(loopindex2)
                End If
                My.Application.DoEvents()
            Next
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-dubbletter"
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(5, loopindex1)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = kombination_antal_dubbletter
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * kombination_antal_dubbletter / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - kombination_antal_dubbletter
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - kombination_antal_dubbletter) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (kombination_antal_dubbletter / antalet_kombinationer_grundram_fast)) / 100
            ' Shrinks the working count so later filters see only surviving rows.
            antalet_kombinationer_utgangsram = kombination_antal_dubbletter
            My.Application.DoEvents()
        Next
    End Sub

    ''' <summary>
    ''' Filter group 4. Every position whose sign the base system allows is marked, with no per-sign
    ''' switch. Isolated marks are counted, and the row is kept if
    ''' antal_serie_ettor_singlar_utgangssystem accepts that count.
    ''' </summary>
    Sub Kontrollera_antal_singlar_aktiva()
        'Kontrollera antalet Ettor och singlar aktiva
        Dim singlar As Byte
        Dim s As String
        Dim u_system_antal_ettor_singlar As Byte
        Dim kombination_antal_ettor_singlar As Single
        kombination_antal_ettor_singlar = 0

        'Singlar
        For loopindex1 = 1 To antal_tvingat(4)
            kombination_antal_ettor_singlar = 0
            For loopindex2 = 1 To antalet_kombinationer_utgangsram
                s = "-"

                For loopindex5 = 1 To spelobjekt
                    singlar = 0
                    ' Unlike the double and triple filters, any allowed sign marks the position.
                    If utgangssystem(aktivt_tvingatfilter(4, loopindex1), loopindex5, 1) And Mid(filtreradenkelrad_usystem(loopindex2), loopindex5, 1) = "1" Then singlar = 1
                    If utgangssystem(aktivt_tvingatfilter(4, loopindex1), loopindex5, 2) And Mid(filtreradenkelrad_usystem(loopindex2), loopindex5, 1) = "2" Then singlar = 1
                    If utgangssystem(aktivt_tvingatfilter(4, loopindex1), loopindex5, 3) And Mid(filtreradenkelrad_usystem(loopindex2), loopindex5, 1) = "3" Then singlar = 1

                    If singlar = 1 Then
                        s = s & "X"
                    Else
                        s = s & "-"
                    End If
                Next

                s = s & "-"
                ' Example: marks X-XX-X give "-X-XX-X-". The first and last marks each match
                ' "-X-", while the pair in the middle does not, so the count is two.
                u_system_antal_ettor_singlar = XAPI2000.StrCount(s, "-X-")
                If antal_serie_ettor_singlar_utgangssystem(aktivt_tvingatfilter(4, loopindex1), u_system_antal_ettor_singlar) Then
                    kombination_antal_ettor_singlar = kombination_antal_ettor_singlar + 1
                    ' Packed in place like the other filters.
                    filtreradenkelrad_usystem(kombination_antal_ettor_singlar) = filtreradenkelrad_usystem(loopindex2)
                End If
                My.Application.DoEvents()
            Next
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Singlar "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(4, loopindex1)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = kombination_antal_ettor_singlar
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * kombination_antal_ettor_singlar / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - kombination_antal_ettor_singlar
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - kombination_antal_ettor_singlar) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (kombination_antal_ettor_singlar / antalet_kombinationer_grundram_fast)) / 100
            ' Later filters scan only these rows.
            antalet_kombinationer_utgangsram = kombination_antal_ettor_singlar
            My.Application.DoEvents()
        Next
    End Sub

    ''' <summary>
    ''' Filter group 34. For each position, three runs are tracked, one per sign. A run grows while
    ''' the row holds a sign other than its own that the base system allows there (top: 2 or 3,
    ''' middle: 1 or 3, bottom: 1 or 2), and resets otherwise. The longest run of each track is
    ''' looked up in antallucka_utgangssystem_ekt, and the row is kept if any one of the three
    ''' lengths is accepted.
    ''' </summary>
    Sub Kontrollera_antal_luckorekt_aktiva()
        '    '= 'Check lucka rektangel
        '    ' 34 luckor totalt_antal_luckor_: Min: Max: Min: Max:
        '    ' 1 1 X 2 1 X 2
        '    ' 2 2 XX 4 2 XX 4
        '    ' 3 4 XX 6 4 XXXX 8
        Dim kombination_luckor As Single
        Dim luck_erracheck_t, luck_crazycheck_t, luck_erracheck_u As Byte
        Dim luck_crazycheck_u, luck_erracheck_d, luck_crazycheck_d, A As Byte
        Dim max_luck_erracheck_t, max_luck_erracheck_u, max_luck_erracheck_d As Byte
        Dim a_topp, b, c As Byte
        For x = 1 To antal_tvingat(34)
            'Lucka Ettor 1/x/2
            kombination_luckor = 0
            For loopindex2 = 1 To antalet_kombinationer_utgangsram

                ' Run counters and their maxima restart for every row. The per-position flags
                ' restart for every position below.
                luck_erracheck_t = 0
                luck_erracheck_u = 0
                luck_erracheck_d = 0

                max_luck_erracheck_t = 0
                max_luck_erracheck_u = 0
                max_luck_erracheck_d = 0

                'luckrektangel topp 1-
                For A = 1 To spelobjekt 'Y-led
                    a_topp = 0
                    luck_crazycheck_t = 0
                    b = 0
                    luck_crazycheck_u = 0
                    c = 0
                    luck_crazycheck_d = 0

                    'luckrektangel topp A 1-
                    If Mid(filtreradenkelrad_usystem(loopindex2), A, 1) <> "1" Then
                        ' Top track: the position counts only when the row avoids sign 1 and holds
                        ' a 2 or 3 the base system allows here.
                        If Mid(filtreradenkelrad_usystem(loopindex2), A, 1) = "2" And utgangssystem(aktivt_tvingatfilter(34, x), A, 2) Then
                            a_topp = 1
                        End If
                        If Mid(filtreradenkelrad_usystem(loopindex2), A, 1) = "3" And utgangssystem(aktivt_tvingatfilter(34, x), A, 3) Then
                            a_topp = 1
                        End If
                    End If
                    ' A position where the base system allows no sign at all always resets the top
                    ' run.
                    If utgangssystem(aktivt_tvingatfilter(34, x), A, 1) = False And utgangssystem(aktivt_tvingatfilter(34, x), A, 2) = False And utgangssystem(aktivt_tvingatfilter(34, x), A, 3) = False Then
                        luck_crazycheck_t = 1 'crazycheck
                    End If

                    ' Example with every sign allowed and row "2312". Top runs 1, 2, reset on "1",
                    ' then 1, so max_t = 2. Middle resets on "2", runs 1, 2, then resets on "2",
                    ' so max_u = 2. Bottom runs 1, resets on "3", then 1, 2, so max_d = 2.
                    If a_topp = 1 And luck_crazycheck_t = 0 Then
                        'Norm error check
                        luck_erracheck_t = luck_erracheck_t + 1
                        If luck_erracheck_t > max_luck_erracheck_t Then
                            max_luck_erracheck_t = luck_erracheck_t
                        End If
                    Else
                        'noll norm max kontakt
                        luck_erracheck_t = 0
                    End If

                    'luckrektangel mitt2 av 3-
                    'luckrektangel Y-led 2- är nere
                    If Mid(filtreradenkelrad_usystem(loopindex2), A, 1) <> "2" Then
                        ' Middle track: counts positions where the row avoids sign 2 and holds an
                        ' allowed 1 or 3.
                        If Mid(filtreradenkelrad_usystem(loopindex2), A, 1) = "1" And utgangssystem(aktivt_tvingatfilter(34, x), A, 1) Then
                            b = 1
                        End If
                        If Mid(filtreradenkelrad_usystem(loopindex2), A, 1) = "3" And utgangssystem(aktivt_tvingatfilter(34, x), A, 3) Then
                            b = 1
                        End If
                    End If
                    If utgangssystem(aktivt_tvingatfilter(34, x), A, 1) = False And utgangssystem(aktivt_tvingatfilter(34, x), A, 2) = False And utgangssystem(aktivt_tvingatfilter(34, x), A, 3) = False Then
                        luck_crazycheck_u = 1
                    End If

                    ' The run counts only consecutive positions; any position that fails sets it
                    ' back to zero, while the maximum keeps the longest run seen.
                    If b = 1 And luck_crazycheck_u = 0 Then
                        'norm error check mitt
                        luck_erracheck_u = luck_erracheck_u + 1
                        If luck_erracheck_u > max_luck_erracheck_u Then
                            max_luck_erracheck_u = luck_erracheck_u
                        End If
                    Else
                        'noll norm max kontakt mitt
                        luck_erracheck_u = 0
                    End If

                    'luckrektangel botten 3-
                    'luckrektangel Y-led 3- är nere
                    If Mid(filtreradenkelrad_usystem(loopindex2), A, 1) <> "3" Then
                        ' Bottom track: counts positions where the row avoids sign 3 and holds an
                        ' allowed 1 or 2.
                        If Mid(filtreradenkelrad_usystem(loopindex2), A, 1) = "1" And utgangssystem(aktivt_tvingatfilter(34, x), A, 1) Then
                            c = 1
                        End If
                        If Mid(filtreradenkelrad_usystem(loopindex2), A, 1) = "2" And utgangssystem(aktivt_tvingatfilter(34, x), A, 2) Then
                            c = 1
                        End If
                    End If
                    If utgangssystem(aktivt_tvingatfilter(34, x), A, 1) = False And utgangssystem(aktivt_tvingatfilter(34, x), A, 2) = False And utgangssystem(aktivt_tvingatfilter(34, x), A, 3) = False Then
                        luck_crazycheck_d = 1
                    End If

                    If c = 1 And luck_crazycheck_d = 0 Then
                        'norm error check botten
                        luck_erracheck_d = luck_erracheck_d + 1
                        If luck_erracheck_d > max_luck_erracheck_d Then
                            max_luck_erracheck_d = luck_erracheck_d
                        End If
                    Else
                        'noll norm max kontakt botten
                        luck_erracheck_d = 0
                    End If

                    If luck_erracheck_t > max_luck_erracheck_t Then
                        max_luck_erracheck_t = luck_erracheck_t
                    End If
                    If luck_erracheck_u > max_luck_erracheck_u Then
                        max_luck_erracheck_u = luck_erracheck_u
                    End If
                    If luck_erracheck_d > max_luck_erracheck_d Then
                        max_luck_erracheck_d = luck_erracheck_d
                    End If
                Next
                ' Because of Or, one accepted track is enough to keep the row. The same acceptance
                ' table, indexed by run length, serves all three tracks.
                If antallucka_utgangssystem_ekt(aktivt_tvingatfilter(34, x), max_luck_erracheck_t) Or antallucka_utgangssystem_ekt(aktivt_tvingatfilter(34, x), max_luck_erracheck_u) Or antallucka_utgangssystem_ekt(aktivt_tvingatfilter(34, x), max_luck_erracheck_d) Then
                    kombination_luckor = kombination_luckor + 1 'kombination som ingår i systemet
                    ' Written at the front in place; kombination_luckor never passes loopindex2.
                    filtreradenkelrad_usystem(kombination_luckor) = filtreradenkelrad_usystem(loopindex2)
                End If
            Next
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"

            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Lucka 1/X/2, urad nr:"
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(34, x)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = kombination_luckor
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * kombination_luckor / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - kombination_luckor
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - kombination_luckor) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (kombination_luckor / antalet_kombinationer_grundram_fast)) / 100
            ' Later passes in this group and after it scan only the kept rows.
            antalet_kombinationer_utgangsram = kombination_luckor
            My.Application.DoEvents()
        Next
    End Sub

End Class
