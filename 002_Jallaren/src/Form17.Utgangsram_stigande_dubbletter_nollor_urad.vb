Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies every active filter in slot 110. A row passes when e_tecken_stigandeval accepts its
    ''' count of rising (or falling) runs of exactly two steps, which is three picks in a row.
    ''' Filters run in sequence, and each tests only the rows that survived the one before.
    ''' </summary>
    Public Sub Kontrollera_antal_stigande_dubbletter()
        Dim antal As Integer
        Dim tal As Single
        Dim spalt As Single
        Dim spalt2 As Byte
        Dim antaldubbletter As Single
        Dim tal2 As Single
        Dim dessa(13) As Integer 'tillfällig lagring av raden som testas
        ' Each pass of tal is one filter. antal_tvingat(110) is how many filters are active, and
        ' aktivt_tvingatfilter(110, tal) gives the filter number that indexes every table below.
        For tal = 1 To antal_tvingat(110)
            antaldubbletter = 0
            ' Rows 1 to antalet_kombinationer_utgangsram of filtreradenkelrad_usystem are the
            ' current survivors, each a string with one character per column.
            For antalet_testade_rader = 1 To antalet_kombinationer_utgangsram
                antal = 0
                For spalt = 1 To spelobjekt
                    tal2 = 0
                    ' 250 marks a column that the filter does not rank for this row's character,
                    ' and any pair touching it breaks a run. A rank is read from
                    ' stigande_utgangsram only when utgangssystem says the filter covers that
                    ' character in that column. Columns run from 1 to spelobjekt, so spelobjekt
                    ' must not exceed 13.
                    dessa(spalt) = 250
                    If utgangssystem(aktivt_tvingatfilter(110, tal), spalt, 1) And Mid$(filtreradenkelrad_usystem(antalet_testade_rader), spalt, 1) = "1" Then dessa(spalt) = Val(stigande_utgangsram(aktivt_tvingatfilter(110, tal), 1, spalt))
                    If utgangssystem(aktivt_tvingatfilter(110, tal), spalt, 2) And Mid$(filtreradenkelrad_usystem(antalet_testade_rader), spalt, 1) = "2" Then dessa(spalt) = Val(stigande_utgangsram(aktivt_tvingatfilter(110, tal), 2, spalt))
                    If utgangssystem(aktivt_tvingatfilter(110, tal), spalt, 3) And Mid$(filtreradenkelrad_usystem(antalet_testade_rader), spalt, 1) = "3" Then dessa(spalt) = Val(stigande_utgangsram(aktivt_tvingatfilter(110, tal), 3, spalt))
                Next spalt
                ' stigande(filter, 2) picks the direction: True counts strictly rising steps,
                ' False strictly falling ones. Equal ranks end a run in either case.
                If stigande(aktivt_tvingatfilter(110, tal), 2) Then
                    For spalt2 = 1 To spelobjekt - 1
                        ' antal is the length in steps of the current run, and a run that ends
                        ' adds to tal2 only if it had exactly two steps. Example, rising, with
                        ' ranks 1,3,5,250,2,4,6,8: the run 1-3-5 ends at the 250 with antal 2, so
                        ' tal2 becomes 1. The run 2-4-6-8 reaches three steps and is not counted.
                        If dessa(spalt2) = 250 Or dessa(spalt2 + 1) = 250 Then
                            If antal = 2 Then
                                tal2 = tal2 + 1
                            End If
                            antal = 0
                        Else
                            If dessa(spalt2) < dessa(spalt2 + 1) Then
                                antal = antal + 1
                            Else
                                If antal = 2 Then
                                    tal2 = tal2 + 1
                                End If
                                antal = 0
                            End If
                        End If
                    Next spalt2
                Else
                    For spalt2 = 1 To spelobjekt - 1
                        If dessa(spalt2) = 250 Or dessa(spalt2 + 1) = 250 Then
                            If antal = 2 Then
                                tal2 = tal2 + 1
                            End If
                            antal = 0
                        Else
                            If dessa(spalt2) > dessa(spalt2 + 1) Then
                                antal = antal + 1
                            Else
                                If antal = 2 Then
                                    tal2 = tal2 + 1
                                End If
                                antal = 0
                            End If
                        End If
                    Next spalt2
                End If
                ' A run still open at the last column is closed here; without this, a two-step run
                ' ending at the final pair would be missed.
                If antal = 2 Then
                    tal2 = tal2 + 1
                End If
                ' Passing rows are compacted to the front of the same array. The write index
                ' antaldubbletter never exceeds the read index, so only rows already tested are
                ' overwritten and their order is kept.
                If e_tecken_stigandeval(aktivt_tvingatfilter(110, tal), 2, tal2) Then
                    antaldubbletter = antaldubbletter + 1
                    filtreradenkelrad_usystem(antaldubbletter) = filtreradenkelrad_usystem(antalet_testade_rader)
                End If
            Next antalet_testade_rader
            If antal = 2 Then
                tal2 = tal2 + 1
            End If
            ' testade_utgangsrader counts filters finished across all methods. With 3 of 8 done,
            ' Int(10000*3/8)/100 shows 37.5 %.
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            ' The first cell names the kind by direction, read again from stigande for the same
            ' filter.
            If stigande(aktivt_tvingatfilter(110, tal), 2) = True Then DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Stigande två steg "
            If stigande(aktivt_tvingatfilter(110, tal), 2) = False Then DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Fallande två steg "
            ' Cell 1 holds the filter number, not the loop position tal.
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = (aktivt_tvingatfilter(110, tal))
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = (antaldubbletter)
            ' Int(10000*x/y)/100 cuts a percentage to two decimals. For example, 1 kept of 3 gives
            ' 3333.33, cut to 3333 and shown as 33.33.
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = (Int(10000 * antaldubbletter / antalet_kombinationer_utgangsram) / 100)
            ' The removed count and its share complement cells 2 and 3 against the pool before
            ' this filter. With 400 tested and 123 kept, 277 are removed: Int(10000*277/400)/100
            ' gives 69.25, and the kept share is 30.75.
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = (antalet_kombinationer_utgangsram - antaldubbletter)
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = (Int(10000 * (antalet_kombinationer_utgangsram - antaldubbletter) / antalet_kombinationer_utgangsram) / 100)
            ' Cell 6 measures survivors against antalet_kombinationer_grundram_fast, which these
            ' methods never change, unlike the shrinking pool used in cells 3 and 5.
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = (Int(10000 * (antaldubbletter / antalet_kombinationer_grundram_fast)) / 100)
            ' The pool shrinks to the survivors, so the next filter sees only them. This must come
            ' after the grid row, because its percentages use the count before this filter.
            antalet_kombinationer_utgangsram = antaldubbletter
            ' Lets the form repaint the grid and the label between filters while this long loop
            ' runs on the UI thread.
            My.Application.DoEvents()
        Next tal

    End Sub
    ''' <summary>
    ''' Same scheme as the two-step filter, but for slot 109. It counts runs of exactly one step,
    ''' two picks rising or falling, and tests that count with kind 1 of e_tecken_stigandeval.
    ''' </summary>
    Public Sub Kontrollera_antal_stigande_singlar()
        Dim antal As Integer
        Dim tal As Single
        Dim spalt As Single
        Dim spalt2 As Byte
        Dim antalsinglar As Single
        Dim tal2 As Single
        Dim dessa(13) As Byte 'tillfällig lagring av raden som testas
        For tal = 1 To antal_tvingat(109)
            antalsinglar = 0
            For antalet_testade_rader = 1 To antalet_kombinationer_utgangsram
                ' tal2 and antal are reset for each row, so counts never carry over from the
                ' previous row.
                tal2 = 0
                antal = 0
                For spalt = 1 To spelobjekt
                    ' dessa is Byte here, so the 250 marker and every rank must fit in 0 to 255.
                    dessa(spalt) = 250
                    If utgangssystem(aktivt_tvingatfilter(109, tal), spalt, 1) And Mid$(filtreradenkelrad_usystem(antalet_testade_rader), spalt, 1) = "1" Then dessa(spalt) = Val(stigande_utgangsram(aktivt_tvingatfilter(109, tal), 1, spalt))
                    If utgangssystem(aktivt_tvingatfilter(109, tal), spalt, 2) And Mid$(filtreradenkelrad_usystem(antalet_testade_rader), spalt, 1) = "2" Then dessa(spalt) = Val(stigande_utgangsram(aktivt_tvingatfilter(109, tal), 2, spalt))
                    If utgangssystem(aktivt_tvingatfilter(109, tal), spalt, 3) And Mid$(filtreradenkelrad_usystem(antalet_testade_rader), spalt, 1) = "3" Then dessa(spalt) = Val(stigande_utgangsram(aktivt_tvingatfilter(109, tal), 3, spalt))
                Next spalt
                ' Yields to the UI once per row, not only once per filter, so the form stays
                ' responsive during large pools.
                My.Application.DoEvents()
                If stigande(aktivt_tvingatfilter(109, tal), 1) Then
                    For spalt2 = 1 To spelobjekt - 1
                        If dessa(spalt2) = 250 Or dessa(spalt2 + 1) = 250 Then
                            ' Only a run of exactly one step counts. Rising ranks 4,7,2 give the
                            ' step 4-7 and then a break, so tal2 is 1. Ranks 4,7,9 form a two-step
                            ' run, and no run of exactly one step is counted.
                            If antal = 1 Then
                                tal2 = tal2 + 1
                            End If
                            antal = 0
                        Else
                            If dessa(spalt2) < dessa(spalt2 + 1) Then
                                antal = antal + 1
                            Else
                                If antal = 1 Then
                                    tal2 = tal2 + 1
                                End If
                                antal = 0
                            End If
                        End If
                    Next spalt2
                Else
                    For spalt2 = 1 To spelobjekt - 1
                        If dessa(spalt2) = 250 Or dessa(spalt2 + 1) = 250 Then
                            If antal = 1 Then
                                tal2 = tal2 + 1
                            End If
                            antal = 0
                        Else
                            If dessa(spalt2) > dessa(spalt2 + 1) Then
                                antal = antal + 1
                            Else
                                If antal = 1 Then
                                    tal2 = tal2 + 1
                                End If
                                antal = 0
                            End If
                        End If
                    Next spalt2
                End If
                If antal = 1 Then
                    tal2 = tal2 + 1
                End If
                ' Compaction works as in the two-step filter, and kind 1 selects the single-step
                ' count.
                If e_tecken_stigandeval(aktivt_tvingatfilter(109, tal), 1, tal2) Then
                    antalsinglar = antalsinglar + 1
                    filtreradenkelrad_usystem(antalsinglar) = filtreradenkelrad_usystem(antalet_testade_rader)
                End If
            Next antalet_testade_rader
            If antal = 1 Then
                tal2 = tal2 + 1
            End If
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            ' The grid cells and percentages follow the same layout as the two-step filter.
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            If stigande(aktivt_tvingatfilter(109, tal), 1) = True Then DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Stigande ett steg "
            If stigande(aktivt_tvingatfilter(109, tal), 1) = False Then DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Fallande ett steg "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = (aktivt_tvingatfilter(109, tal))
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = (antalsinglar)
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = (Int(10000 * antalsinglar / antalet_kombinationer_utgangsram) / 100)
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = (antalet_kombinationer_utgangsram - antalsinglar)
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = (Int(10000 * (antalet_kombinationer_utgangsram - antalsinglar) / antalet_kombinationer_utgangsram) / 100)
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = (Int(10000 * (antalsinglar / antalet_kombinationer_grundram_fast)) / 100)
            antalet_kombinationer_utgangsram = antalsinglar
            My.Application.DoEvents()
        Next tal

    End Sub

    ''' <summary>
    ''' Filters slot 108 by counting isolated rising steps: two neighbouring picks whose ranks rise
    ''' while the steps on either side do not. The steps are marked as a pattern in a text line,
    ''' counted with XAPI2000.StrCount, and the count is tested with kind 0 of e_tecken_stigandeval.
    ''' There is no direction switch, so only rising steps are tested.
    ''' </summary>
    Public Sub Kontrollera_antal_stigande_nollor()
        Dim spalt As Single
        Dim tal As Single
        Dim tal2 As Byte
        Dim antalnollor As Single
        Dim dessa(30) As Byte  'tillfällig lagring av raden som testas
        Dim Raden As String
        Dim antal As Single


        For tal = 1 To antal_tvingat(108)
            antalnollor = 0
            For antalet_testade_rader = 1 To antalet_kombinationer_utgangsram
                ' Each position starts as a dash and is rewritten below as rising pairs are found.
                Raden = "---------------"
                For spalt = 1 To spelobjekt
                    antal = 0
                    ' A rank is written into dessa only for columns the filter covers for the
                    ' row's character. 250 marks a column that is not covered.
                    dessa(spalt) = 250
                    If utgangssystem(aktivt_tvingatfilter(108, tal), spalt, 1) And Mid$(filtreradenkelrad_usystem(antalet_testade_rader), spalt, 1) = "1" Then dessa(spalt) = stigande_utgangsram(aktivt_tvingatfilter(108, tal), 1, spalt)
                    If utgangssystem(aktivt_tvingatfilter(108, tal), spalt, 2) And Mid$(filtreradenkelrad_usystem(antalet_testade_rader), spalt, 1) = "2" Then dessa(spalt) = stigande_utgangsram(aktivt_tvingatfilter(108, tal), 2, spalt)
                    If utgangssystem(aktivt_tvingatfilter(108, tal), spalt, 3) And Mid$(filtreradenkelrad_usystem(antalet_testade_rader), spalt, 1) = "3" Then dessa(spalt) = stigande_utgangsram(aktivt_tvingatfilter(108, tal), 3, spalt)
                Next spalt

                ' A rising pair marks both of its columns L, and any other pair turns its second
                ' column back to a dash, which separates one step from the next. Example, ranks
                ' 5,2,4,1: 5-2 leaves a dash, 2-4 marks columns 2 and 3 L, and 4-1 puts a dash in
                ' column 4, giving -LL- and a count of 1. Three rising ranks such as 2,4,6 mark
                ' LLL, which the pattern does not match.
                For tal2 = 1 To spelobjekt
                    If dessa(tal2) <> 250 And dessa(tal2 + 1) <> 250 And dessa(tal2) < dessa(tal2 + 1) Then
                        Mid$(Raden, tal2 + 1, 1) = "L"
                        Mid$(Raden, tal2 + 2, 1) = "L"
                    Else
                        Mid$(Raden, tal2 + 2, 1) = "-"
                    End If
                Next tal2
                ' antal is the number of -LL- patterns that StrCount reports in the marked line.
                antal = XAPI2000.StrCount(Raden, "-LL-")
                ' The pool is compacted in place as in the other filters, then the grid row is
                ' logged and the pool size is cut to antalnollor.
                If e_tecken_stigandeval(aktivt_tvingatfilter(108, tal), 0, antal) Then
                    antalnollor = antalnollor + 1
                    filtreradenkelrad_usystem(antalnollor) = filtreradenkelrad_usystem(antalet_testade_rader)
                End If
            Next antalet_testade_rader
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-stigande noll "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = (aktivt_tvingatfilter(108, tal))
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = (antalnollor)
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = (Int(10000 * antalnollor / antalet_kombinationer_utgangsram) / 100)
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = (antalet_kombinationer_utgangsram - antalnollor)
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = (Int(10000 * (antalet_kombinationer_utgangsram - antalnollor) / antalet_kombinationer_utgangsram) / 100)
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = (Int(10000 * (antalnollor / antalet_kombinationer_grundram_fast)) / 100)
            antalet_kombinationer_utgangsram = antalnollor
            My.Application.DoEvents()
        Next tal

    End Sub
    ''' <summary>
    ''' Filters slot 107 on series of consecutive covered columns. Each column whose row character
    ''' the filter's utgangssystem covers becomes X and every other column becomes a dash. The row
    ''' passes when antal_serie_1x2_uradtrettlingar_utgangssystem accepts the number of X runs that
    ''' have the pattern's exact length.
    ''' </summary>
    Public Sub Kontrollera_trettlingar_serie_1x2_urad()
        Dim antalet_kombinationer_grundram As Single
        Dim spalt As Integer
        Dim tal As Integer
        Dim tal3 As Byte
        Dim tal4 As Byte
        Dim Raden As String
        antalet_kombinationer_grundram = 0
        For tal = 1 To antal_tvingat(107)
            antalet_kombinationer_grundram = 0
            For antalet_testade_rader = 1 To antalet_kombinationer_utgangsram
                ' The leading dash, together with the one appended after the loop, bounds a run
                ' that touches the first or last column, so that run can still match the pattern.
                Raden = "-"
                tal3 = 0
                For spalt = 1 To spelobjekt
                    ' A row holds one character per column, so at most one of the three tests can
                    ' match and each column adds exactly one character.
                    tal4 = 0
                    If utgangssystem(aktivt_tvingatfilter(107, tal), spalt, 1) And Mid$(filtreradenkelrad_usystem(antalet_testade_rader), spalt, 1) = "1" Then
                        Raden = Raden & "X"
                        tal4 = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(107, tal), spalt, 2) And Mid$(filtreradenkelrad_usystem(antalet_testade_rader), spalt, 1) = "2" Then
                        Raden = Raden & "X"
                        tal4 = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(107, tal), spalt, 3) And Mid$(filtreradenkelrad_usystem(antalet_testade_rader), spalt, 1) = "3" Then
                        Raden = Raden & "X"
                        tal4 = 1
                    End If
                    If tal4 = 0 Then Raden = Raden & "-"
                Next spalt
                Raden = Raden & "-"
                ' Because the pattern has dashes on both ends, it matches only runs of exactly
                ' that many X. A longer run has an X where the pattern needs a dash.
                tal3 = tal3 + XAPI2000.StrCount(Raden, "-XXXXXXXXXXXXX-")
                ' Surviving rows are compacted to the front, using the local counter as the write
                ' index; it never passes the read index.
                If antal_serie_1x2_uradtrettlingar_utgangssystem(aktivt_tvingatfilter(107, tal), tal3) Then
                    antalet_kombinationer_grundram = antalet_kombinationer_grundram + 1
                    filtreradenkelrad_usystem(antalet_kombinationer_grundram) = filtreradenkelrad_usystem(antalet_testade_rader)
                End If
            Next antalet_testade_rader
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie trettlingar 1X2 urad "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = (aktivt_tvingatfilter(107, tal))
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = (antalet_kombinationer_grundram)
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = (Int(10000 * antalet_kombinationer_grundram / antalet_kombinationer_utgangsram) / 100)
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = (antalet_kombinationer_utgangsram - antalet_kombinationer_grundram)
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = (Int(10000 * (antalet_kombinationer_utgangsram - antalet_kombinationer_grundram) / antalet_kombinationer_utgangsram) / 100)
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = (Int(10000 * (antalet_kombinationer_grundram / antalet_kombinationer_grundram_fast)) / 100)
            ' Same order as the other filters: log the grid row first, then shrink the pool.
            antalet_kombinationer_utgangsram = antalet_kombinationer_grundram
            My.Application.DoEvents()
        Next tal

    End Sub
    ''' <summary>
    ''' Same procedure as the series filter above, but for slot 106. It uses a shorter X block in
    ''' the pattern, and antal_serie_1x2_uradtolvingar_utgangssystem decides which counts pass.
    ''' </summary>
    Public Sub Kontrollera_tolvingar_serie_1x2_urad()
        Dim antalet_kombinationer_grundram As Single
        Dim spalt As Integer
        Dim tal As Integer
        Dim tal3 As Byte
        Dim tal4 As Byte
        Dim Raden As String
        antalet_kombinationer_grundram = 0
        For tal = 1 To antal_tvingat(106)
            antalet_kombinationer_grundram = 0
            For antalet_testade_rader = 1 To antalet_kombinationer_utgangsram
                Raden = "-"
                tal3 = 0
                For spalt = 1 To spelobjekt
                    tal4 = 0
                    If utgangssystem(aktivt_tvingatfilter(106, tal), spalt, 1) And Mid$(filtreradenkelrad_usystem(antalet_testade_rader), spalt, 1) = "1" Then
                        Raden = Raden & "X"
                        tal4 = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(106, tal), spalt, 2) And Mid$(filtreradenkelrad_usystem(antalet_testade_rader), spalt, 1) = "2" Then
                        Raden = Raden & "X"
                        tal4 = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(106, tal), spalt, 3) And Mid$(filtreradenkelrad_usystem(antalet_testade_rader), spalt, 1) = "3" Then
                        Raden = Raden & "X"
                        tal4 = 1
                    End If
                    If tal4 = 0 Then Raden = Raden & "-"
                Next spalt
                Raden = Raden & "-"
                ' Only the block length differs from the previous method. With the dash bounds,
                ' each run of exactly the block's length counts once.
                tal3 = tal3 + XAPI2000.StrCount(Raden, "-XXXXXXXXXXXX-")
                If antal_serie_1x2_uradtolvingar_utgangssystem(aktivt_tvingatfilter(106, tal), tal3) Then
                    antalet_kombinationer_grundram = antalet_kombinationer_grundram + 1
                    filtreradenkelrad_usystem(antalet_kombinationer_grundram) = filtreradenkelrad_usystem(antalet_testade_rader)
                End If
            Next antalet_testade_rader
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie tolvingar 1X2 urad"
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = (aktivt_tvingatfilter(106, tal))
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = (antalet_kombinationer_grundram)
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = (Int(10000 * antalet_kombinationer_grundram / antalet_kombinationer_utgangsram) / 100)
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = (antalet_kombinationer_utgangsram - antalet_kombinationer_grundram)
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = (Int(10000 * (antalet_kombinationer_utgangsram - antalet_kombinationer_grundram) / antalet_kombinationer_utgangsram) / 100)
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = (Int(10000 * (antalet_kombinationer_grundram / antalet_kombinationer_grundram_fast)) / 100)
            ' The next filter, or the next method, starts from this reduced count.
            antalet_kombinationer_utgangsram = antalet_kombinationer_grundram
            My.Application.DoEvents()
        Next tal

    End Sub
End Class
