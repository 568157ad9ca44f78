Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs one triple filter per table listed under slot 125 of aktivt_tvingatfilter, applying the
    ''' tables one after another to the same shrinking row set. Each table reads only the rows the
    ''' previous one kept, so table order changes the per-table counts in the grid but not the final
    ''' set.
    ''' </summary>
    Sub Kontrollera_tripplar_serie_tabell()
        ' antal is both the kept count and the write index for packing kept rows. It is a Single,
        ' so it is converted when used as an array index.
        Dim antal As Single = 0
        Dim Vektorstring As String
        Dim antalettal As Byte
        ' When antal_tvingat(125) is zero the loop does not run, so no rows are removed and no
        ' grid row is added.
        For tablanr = 1 To antal_tvingat(125)
            antal = 0
            For i = 1 To antalet_kombinationer_utgangsram
                ' The marker string starts with "-" so that a run at the first enabled position
                ' still has a left boundary the pattern can match.
                Vektorstring = "-"
                antalettal = 0
                For j = 1 To spelobjekt
                    ' A position adds a character only when the row's sign there is enabled in the
                    ' table's utgangssystem column for that sign. Otherwise nothing is appended,
                    ' so the marks on both sides of a skipped position become adjacent.
                    If Mid(filtreradenkelrad_usystem(i), j, 1) = "1" And utgangssystem(aktivt_tvingatfilter(125, tablanr), j, 1) = True Then
                        ' Appends "1" when e_serie_tabell_val selects this table's serie value for
                        ' the sign and position, and "-" otherwise. Signs "2" and "3" below follow
                        ' the same rule with their own columns.
                        If e_serie_tabell_val(aktivt_tvingatfilter(125, tablanr), e_tecken_utgangsram_serie(aktivt_tvingatfilter(125, tablanr), 1, j)) = True Then
                            Vektorstring = Vektorstring & "1"
                        Else
                            Vektorstring = Vektorstring & "-"
                        End If
                    End If
                    If Mid(filtreradenkelrad_usystem(i), j, 1) = "2" And utgangssystem(aktivt_tvingatfilter(125, tablanr), j, 2) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(125, tablanr), e_tecken_utgangsram_serie(aktivt_tvingatfilter(125, tablanr), 2, j)) = True Then
                            Vektorstring = Vektorstring & "1"
                        Else
                            Vektorstring = Vektorstring & "-"
                        End If
                    End If
                    If Mid(filtreradenkelrad_usystem(i), j, 1) = "3" And utgangssystem(aktivt_tvingatfilter(125, tablanr), j, 3) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(125, tablanr), e_tecken_utgangsram_serie(aktivt_tvingatfilter(125, tablanr), 3, j)) = True Then
                            Vektorstring = Vektorstring & "1"
                        Else
                            Vektorstring = Vektorstring & "-"
                        End If
                    End If
                Next

                ' The closing "-" gives a run at the end its right boundary. Example: three marked
                ' positions then one unmarked give "-" + "111-" + "-" = "-111--", which holds
                ' "-111-" once, so antalettal is 1.
                Vektorstring = Vektorstring & "-"
                antalettal = antalettal + StrCount(Vektorstring, "-111-")
                ' The lookup is indexed by table and count, and True means that number of triples
                ' is allowed, so the row is kept.
                If e_tecken_ratt_utgangsram_serie_tripplar(aktivt_tvingatfilter(125, tablanr), antalettal) = True Then
                    antal = antal + 1
                    ' Kept rows are packed to the front of filtreradenkelrad_usystem in place.
                    ' Because antal never exceeds i, each row is read before its slot can be
                    ' overwritten, and entries past antal are leftovers.
                    filtreradenkelrad_usystem(antal) = filtreradenkelrad_usystem(i)
                End If
            Next

            ' testade_utgangsrader and antalfilter are shared with the other filter subs, so the
            ' progress figure and the grid row position continue across every filter in a run.
            testade_utgangsrader = testade_utgangsrader + 1
            ' The percentage is truncated to two decimals. Example: 3 of 8 tables gives Int(10000
            ' * 3 / 8) = 3750, shown as 37.5 %.
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            ' antalfilter counts from one after its increment while grid rows are indexed from
            ' zero, hence the minus one.
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie tripplar tabell "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(125, tablanr)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antal
            ' This is the kept share of the rows this table received. Example: 333 of 1000 gives
            ' Int(3330) / 100 = 33.3.
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antal / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antal
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antal) / antalet_kombinationer_utgangsram) / 100
            ' This cell divides by the fixed antalet_kombinationer_grundram_fast rather than by
            ' this table's input, giving the cumulative share still left after all filters so far.
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antal / antalet_kombinationer_grundram_fast)) / 100
            ' Shrinking the count makes the next table, and any later filter, read only the
            ' surviving rows.
            antalet_kombinationer_utgangsram = antal
            ' Lets the form repaint the label and the grid between tables. The row loop here has
            ' no cancel check.
            My.Application.DoEvents()
        Next
    End Sub

    ''' <summary>
    ''' Same flow as the triple filter, but it counts runs of exactly two marks for tables under
    ''' slot 124 and keeps a row when e_tecken_ratt_utgangsram_serie_dubbletter allows that count.
    ''' </summary>
    Sub Kontrollera_dubbletter_serie_tabell()
        Dim antal As Single = 0
        Dim Vektorstring As String
        Dim antalettal As Byte
        For tablanr = 1 To antal_tvingat(124)
            antal = 0
            For i = 1 To antalet_kombinationer_utgangsram
                Vektorstring = "-"
                antalettal = 0
                For j = 1 To spelobjekt
                    If Mid(filtreradenkelrad_usystem(i), j, 1) = "1" And utgangssystem(aktivt_tvingatfilter(124, tablanr), j, 1) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(124, tablanr), e_tecken_utgangsram_serie(aktivt_tvingatfilter(124, tablanr), 1, j)) = True Then
                            Vektorstring = Vektorstring & "1"
                        Else
                            Vektorstring = Vektorstring & "-"
                        End If
                    End If
                    If Mid(filtreradenkelrad_usystem(i), j, 1) = "2" And utgangssystem(aktivt_tvingatfilter(124, tablanr), j, 2) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(124, tablanr), e_tecken_utgangsram_serie(aktivt_tvingatfilter(124, tablanr), 2, j)) = True Then
                            Vektorstring = Vektorstring & "1"
                        Else
                            Vektorstring = Vektorstring & "-"
                        End If
                    End If
                    If Mid(filtreradenkelrad_usystem(i), j, 1) = "3" And utgangssystem(aktivt_tvingatfilter(124, tablanr), j, 3) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(124, tablanr), e_tecken_utgangsram_serie(aktivt_tvingatfilter(124, tablanr), 3, j)) = True Then
                            Vektorstring = Vektorstring & "1"
                        Else
                            Vektorstring = Vektorstring & "-"
                        End If
                    End If
                Next

                Vektorstring = Vektorstring & "-"
                ' Because of the bounding dashes, "-11-" matches only a run of exactly two marks.
                ' For example, "-11-1-" holds one match and "-111-" holds none.
                antalettal = antalettal + StrCount(Vektorstring, "-11-")
                If e_tecken_ratt_utgangsram_serie_dubbletter(aktivt_tvingatfilter(124, tablanr), antalettal) = True Then
                    antal = antal + 1
                    filtreradenkelrad_usystem(antal) = filtreradenkelrad_usystem(i)
                End If
            Next

            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie dubbletter tabell "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(124, tablanr)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antal
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antal / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antal
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antal) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antal / antalet_kombinationer_grundram_fast)) / 100
            ' Later tables and filters read only the rows this table kept.
            antalet_kombinationer_utgangsram = antal
            My.Application.DoEvents()
        Next
    End Sub

    ''' <summary>
    ''' Counts isolated pairs whose SDTF values differ from their neighbours, for tables under slot
    ''' 153. A row is kept when e_tecken_ratt_utgangsram_SDTF_dubbletter allows its count.
    ''' </summary>
    Sub Kontrollera_dubbletter_sdtf_tabell()
        Dim antal As Single = 0
        Dim Vektorstring As String
        Dim antalettal As Byte
        Dim W As Byte
        Dim tecken1 As String
        Dim tecken2 As String
        Dim tecken3 As String
        For tablanr = 1 To antal_tvingat(153)
            antal = 0
            For i = 1 To antalet_kombinationer_utgangsram
                ' Unlike the serie filters, each position has its own fixed cell, set with the Mid
                ' statement. Disabled positions therefore stay "-" instead of being dropped.
                Vektorstring = "----------------"
                antalettal = 0
                For j = 1 To spelobjekt
                    ' A position is marked when the table enables any of the three signs there.
                    ' This depends only on the table, not on row i, so the same marks are rebuilt
                    ' for every row.
                    If utgangssystem(aktivt_tvingatfilter(153, tablanr), j, 1) = True Then
                        Mid(Vektorstring, j, 1) = "1"
                    End If
                    If utgangssystem(aktivt_tvingatfilter(153, tablanr), j, 2) = True Then
                        Mid(Vektorstring, j, 1) = "1"
                    End If
                    If utgangssystem(aktivt_tvingatfilter(153, tablanr), j, 3) = True Then
                        Mid(Vektorstring, j, 1) = "1"
                    End If
                Next
                ' Each W tests the pair at W and W + 1, so pair starts run from 2 to spelobjekt -
                ' 1.
                For W = 2 To spelobjekt - 1
                    ' SDTF values are looked up by table, by the row's sign at a position, and by
                    ' that position. tecken2 is the cell before the pair and tecken3 the cell just
                    ' after it.
                    tecken1 = e_tecken_utgangsram_SDTF(aktivt_tvingatfilter(153, tablanr), Mid(filtreradenkelrad_usystem(i), W, 1), W)
                    tecken2 = e_tecken_utgangsram_SDTF(aktivt_tvingatfilter(153, tablanr), Mid(filtreradenkelrad_usystem(i), W - 1, 1), W - 1)
                    tecken3 = e_tecken_utgangsram_SDTF(aktivt_tvingatfilter(153, tablanr), Mid(filtreradenkelrad_usystem(i), W + 2, 1), W + 2)
                    If Mid(Vektorstring, W, 2) = "11" Then
                        ' A pair counts only when the cells before and after it are not "1" and
                        ' its first value differs from both neighbour values. Mid returns "" past
                        ' the end of a string, and "" is not "1", so a pair at the last two
                        ' positions passes the right-hand test.
                        If Mid(Vektorstring, W - 1, 1) <> "1" And tecken1 <> tecken2 And Mid(Vektorstring, W + 2, 1) <> "1" And tecken1 <> tecken3 Then
                            antalettal = antalettal + 1
                        End If
                    End If
                Next
                ' Unlike the serie filters, this yields to the UI after every row, so a long scan
                ' stays responsive and can be cancelled.
                My.Application.DoEvents()
                ' Cancelling returns before the grid row and the count update.
                ' antalet_kombinationer_utgangsram keeps its old value while the front of
                ' filtreradenkelrad_usystem already holds the rows kept so far.
                If avbryt = True Then Exit Sub
                If e_tecken_ratt_utgangsram_SDTF_dubbletter(aktivt_tvingatfilter(153, tablanr), antalettal) = True Then
                    antal = antal + 1
                    filtreradenkelrad_usystem(antal) = filtreradenkelrad_usystem(i)
                End If
            Next

            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie dubbletter SDTF tabell "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(153, tablanr)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antal
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antal / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antal
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antal) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antal / antalet_kombinationer_grundram_fast)) / 100
            antalet_kombinationer_utgangsram = antal
            My.Application.DoEvents()
        Next
    End Sub


    ''' <summary>
    ''' Counts single marks per row for tables under slot 152. A row is kept when
    ''' e_tecken_ratt_utgangsram_SDTF_singlar allows its count.
    ''' </summary>
    Sub Kontrollera_singlar_sdtf_tabell()
        Dim antal As Single = 0
        Dim Vektorstring As String
        Dim antalettal As Byte
        For tablanr = 1 To antal_tvingat(152)
            antal = 0
            For i = 1 To antalet_kombinationer_utgangsram
                ' The string starts as sixteen dashes and marks are appended after them, so the
                ' dash before the first appended character serves as the left boundary.
                Vektorstring = "----------------"
                antalettal = 0
                For j = 1 To spelobjekt
                    ' For each sign, enablement is read from that sign's utgangssystem column. The
                    ' SDTF lookup passes the row's sign with position argument 1, and its result
                    ' is compared as a Boolean to choose "1" or "-".
                    If Mid(filtreradenkelrad_usystem(i), j, 1) = "1" And utgangssystem(aktivt_tvingatfilter(152, tablanr), j, 1) = True Then
                        If e_tecken_utgangsram_SDTF(aktivt_tvingatfilter(152, tablanr), Mid(filtreradenkelrad_usystem(i), j, 1), 1) = True Then
                            Vektorstring = Vektorstring & "1"
                        Else
                            Vektorstring = Vektorstring & "-"
                        End If
                    End If
                    If Mid(filtreradenkelrad_usystem(i), j, 1) = "2" And utgangssystem(aktivt_tvingatfilter(152, tablanr), j, 2) = True Then
                        If e_tecken_utgangsram_SDTF(aktivt_tvingatfilter(152, tablanr), Mid(filtreradenkelrad_usystem(i), j, 1), 1) = True Then
                            Vektorstring = Vektorstring & "1"
                        Else
                            Vektorstring = Vektorstring & "-"
                        End If
                    End If
                    If Mid(filtreradenkelrad_usystem(i), j, 1) = "3" And utgangssystem(aktivt_tvingatfilter(152, tablanr), j, 3) = True Then
                        If e_tecken_utgangsram_SDTF(aktivt_tvingatfilter(152, tablanr), Mid(filtreradenkelrad_usystem(i), j, 1), 1) = True Then
                            Vektorstring = Vektorstring & "1"
                        Else
                            Vektorstring = Vektorstring & "-"
                        End If
                    End If
                Next
                Vektorstring = Vektorstring & "-"
                ' "-1-" matches a mark with a dash on each side, and the appended closing dash
                ' lets a final mark match.
                antalettal = antalettal + StrCount(Vektorstring, "-1-")
                My.Application.DoEvents()
                ' Cancelling here returns before the grid row and the count update, the same as in
                ' the SDTF pair filter.
                If avbryt = True Then Exit Sub
                If e_tecken_ratt_utgangsram_SDTF_singlar(aktivt_tvingatfilter(152, tablanr), antalettal) = True Then
                    antal = antal + 1
                    filtreradenkelrad_usystem(antal) = filtreradenkelrad_usystem(i)
                End If
            Next

            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie singlar SDTF tabell "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(152, tablanr)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antal
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antal / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antal
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antal) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antal / antalet_kombinationer_grundram_fast)) / 100
            antalet_kombinationer_utgangsram = antal
            My.Application.DoEvents()
        Next
    End Sub

    ''' <summary>
    ''' Counts isolated single serie marks for tables under slot 123, building the marker string
    ''' exactly as the triple and pair serie filters do. A row is kept when
    ''' e_tecken_ratt_utgangsram_serie_singlar allows its count.
    ''' </summary>
    Sub Kontrollera_singlar_serie_tabell()
        Dim antal As Single = 0
        Dim Vektorstring As String
        Dim antalettal As Byte
        For tablanr = 1 To antal_tvingat(123)
            antal = 0
            For i = 1 To antalet_kombinationer_utgangsram
                Vektorstring = "-"
                antalettal = 0
                For j = 1 To spelobjekt
                    If Mid(filtreradenkelrad_usystem(i), j, 1) = "1" And utgangssystem(aktivt_tvingatfilter(123, tablanr), j, 1) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(123, tablanr), e_tecken_utgangsram_serie(aktivt_tvingatfilter(123, tablanr), 1, j)) = True Then
                            Vektorstring = Vektorstring & "1"
                        Else
                            Vektorstring = Vektorstring & "-"
                        End If
                    End If
                    If Mid(filtreradenkelrad_usystem(i), j, 1) = "2" And utgangssystem(aktivt_tvingatfilter(123, tablanr), j, 2) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(123, tablanr), e_tecken_utgangsram_serie(aktivt_tvingatfilter(123, tablanr), 2, j)) = True Then
                            Vektorstring = Vektorstring & "1"
                        Else
                            Vektorstring = Vektorstring & "-"
                        End If
                    End If
                    If Mid(filtreradenkelrad_usystem(i), j, 1) = "3" And utgangssystem(aktivt_tvingatfilter(123, tablanr), j, 3) = True Then
                        If e_serie_tabell_val(aktivt_tvingatfilter(123, tablanr), e_tecken_utgangsram_serie(aktivt_tvingatfilter(123, tablanr), 3, j)) = True Then
                            Vektorstring = Vektorstring & "1"
                        Else
                            Vektorstring = Vektorstring & "-"
                        End If
                    End If
                Next

                Vektorstring = Vektorstring & "-"
                ' "-1-" needs a dash on each side of one mark, so marks inside a run of two or
                ' more are not matched. Example: "-1-11-" holds one match.
                antalettal = antalettal + StrCount(Vektorstring, "-1-")
                If e_tecken_ratt_utgangsram_serie_singlar(aktivt_tvingatfilter(123, tablanr), antalettal) = True Then
                    antal = antal + 1
                    filtreradenkelrad_usystem(antal) = filtreradenkelrad_usystem(i)
                End If
            Next

            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie singlar tabell "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(123, tablanr)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antal
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antal / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antal
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antal) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antal / antalet_kombinationer_grundram_fast)) / 100
            ' Later tables and filters read only the rows this table kept.
            antalet_kombinationer_utgangsram = antal
            My.Application.DoEvents()
        Next
    End Sub

End Class
