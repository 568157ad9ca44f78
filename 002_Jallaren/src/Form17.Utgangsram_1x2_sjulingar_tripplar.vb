Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies each active filter from row 88 of antal_tvingat and aktivt_tvingatfilter in turn,
    ''' counting exact runs of seven equal marked outcomes; when antal_tvingat(88) is 0 the loop
    ''' never runs and no grid row is added.
    ''' </summary>
    Public Sub Kontrollera_sjulingar_serie_1x2()
        ' Counts and the row index are Single, which holds whole numbers exactly only up to
        ' 16,777,216, so the pool must stay below that size for indexing and counting to stay
        ' exact.
        Dim antalet_filtradekombinationer, i As Single
        Dim utdatasträng_singels_1X2, utdatasträng_dubbel_1X2, utdatasträng_trippel_1X2 As String
        ' Each counted run takes its own positions of the row, and a position adds a digit to at
        ' most one string, so the total can never exceed spelobjekt divided by the run length and
        ' stays far inside the Byte range.
        Dim antal_Singels_1X2 As Byte
        Dim T_Filtret_utdatasträng As Byte
        ' The pool size is reread at the start of every filter, because the previous filter has
        ' already shrunk it.
        For aktivt_tvingat_filter = 1 To antal_tvingat(88)
            antalet_filtradekombinationer = 0
            ' Reads rows 1 to the current pool size; rows past that index are leftovers from
            ' earlier passes and are never read.
            For i = 1 To antalet_kombinationer_utgangsram
                ' The leading dash lets a run that starts at the first position match a pattern
                ' that needs a dash before its digits.
                utdatasträng_singels_1X2 = "-" 'nödvändig
                utdatasträng_dubbel_1X2 = "-"
                utdatasträng_trippel_1X2 = "-"
                antal_Singels_1X2 = 0
                ' Each position appends exactly one character to every one of the three strings,
                ' so after the loop each string is spelobjekt + 2 characters long and its
                ' characters line up with the row.
                For Spelobjekt_index = 1 To spelobjekt
                    T_Filtret_utdatasträng = 0
                    ' A digit is written only when the system marks that outcome at this position
                    ' and the row has that same outcome; the row stores its outcomes as the
                    ' characters "1", "2" and "3".
                    If utgangssystem(aktivt_tvingatfilter(88, aktivt_tvingat_filter), Spelobjekt_index, 1) And Mid(filtreradenkelrad_usystem(i), Spelobjekt_index, 1) = "1" Then
                        utdatasträng_singels_1X2 = utdatasträng_singels_1X2 & "1" : utdatasträng_dubbel_1X2 = utdatasträng_dubbel_1X2 & "-" : utdatasträng_trippel_1X2 = utdatasträng_trippel_1X2 & "-"
                        T_Filtret_utdatasträng = 1
                    End If 'T_S
                    If utgangssystem(aktivt_tvingatfilter(88, aktivt_tvingat_filter), Spelobjekt_index, 2) And Mid(filtreradenkelrad_usystem(i), Spelobjekt_index, 1) = "2" Then
                        utdatasträng_singels_1X2 = utdatasträng_singels_1X2 & "-" : utdatasträng_dubbel_1X2 = utdatasträng_dubbel_1X2 & "2" : utdatasträng_trippel_1X2 = utdatasträng_trippel_1X2 & "-"
                        T_Filtret_utdatasträng = 1
                    End If 'T_S
                    If utgangssystem(aktivt_tvingatfilter(88, aktivt_tvingat_filter), Spelobjekt_index, 3) And Mid(filtreradenkelrad_usystem(i), Spelobjekt_index, 1) = "3" Then
                        utdatasträng_singels_1X2 = utdatasträng_singels_1X2 & "-" : utdatasträng_dubbel_1X2 = utdatasträng_dubbel_1X2 & "-" : utdatasträng_trippel_1X2 = utdatasträng_trippel_1X2 & "3"
                        T_Filtret_utdatasträng = 1
                    End If 'T_S
                    ' When the row's outcome is not marked here, all three strings get a dash, so
                    ' this position breaks any run in progress.
                    If T_Filtret_utdatasträng = 0 Then
                        utdatasträng_singels_1X2 = utdatasträng_singels_1X2 & "-" : utdatasträng_dubbel_1X2 = utdatasträng_dubbel_1X2 & "-" : utdatasträng_trippel_1X2 = utdatasträng_trippel_1X2 & "-"
                    End If
                Next Spelobjekt_index
                ' The closing dash lets a run that ends at the last position be matched.
                utdatasträng_singels_1X2 = utdatasträng_singels_1X2 & "-"
                utdatasträng_dubbel_1X2 = utdatasträng_dubbel_1X2 & "-"
                utdatasträng_trippel_1X2 = utdatasträng_trippel_1X2 & "-"
                ' Because each pattern is bounded by dashes, only runs of exactly seven count. A
                ' run of eight has no dash after its seventh digit, so it adds nothing here.
                antal_Singels_1X2 = antal_Singels_1X2 + XAPI2000.StrCount(utdatasträng_singels_1X2, "-1111111-")
                antal_Singels_1X2 = antal_Singels_1X2 + XAPI2000.StrCount(utdatasträng_dubbel_1X2, "-2222222-")
                antal_Singels_1X2 = antal_Singels_1X2 + XAPI2000.StrCount(utdatasträng_trippel_1X2, "-3333333-")
                ' The table is indexed by system and run count. For example, if a row has one run
                ' of seven in the "1" string and none elsewhere, the row is kept only if the entry
                ' for count 1 is True.
                If antal_serie_1x2_sjulingar_utgangssystem(aktivt_tvingatfilter(88, aktivt_tvingat_filter), antal_Singels_1X2) = True Then
                    antalet_filtradekombinationer = antalet_filtradekombinationer + 1
                    ' The kept counter never passes i, so this copy only overwrites slots that
                    ' have already been read, and the survivors end up packed in their original
                    ' order.
                    filtreradenkelrad_usystem(antalet_filtradekombinationer) = filtreradenkelrad_usystem(i)
                End If
            Next i
            ' testade_utgangsrader counts filters across all routines; it is compared against
            ' totalt_antal_utgangsfilter, so it must be reset before a new run starts.
            testade_utgangsrader = testade_utgangsrader + 1
            ' Int truncates to two decimals: after 3 of 8 filters, 10000 × 3 / 8 = 3750, which
            ' shows as 37.5 %.
            Label6.Text = "Testade  " & Int((10000) * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            ' The new grid row is addressed as antalfilter - 1, which assumes the grid had exactly
            ' antalfilter rows before this Add.
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = ("U-Serie sjulingar 1X2 ")
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = (aktivt_tvingatfilter(88, aktivt_tvingat_filter))
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = (antalet_filtradekombinationer)
            ' The percentage is taken against the pool before this filter: 250 kept of 1000 gives
            ' Int(2500) / 100 = 25, then 750 removed and 75 in the next cells.
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = (Int(10000 * antalet_filtradekombinationer / antalet_kombinationer_utgangsram) / 100)
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = (antalet_kombinationer_utgangsram - antalet_filtradekombinationer)
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = (Int(10000 * (antalet_kombinationer_utgangsram - antalet_filtradekombinationer) / antalet_kombinationer_utgangsram) / 100)
            ' This column measures survivors against antalet_kombinationer_grundram_fast rather
            ' than the current pool, so 250 of 4000 shows 6.25.
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = (Int(10000 * (antalet_filtradekombinationer / antalet_kombinationer_grundram_fast)) / 100)
            ' Shrinking the pool here is what chains the filters together; the next filter, or the
            ' next routine, reads only these survivors.
            antalet_kombinationer_utgangsram = antalet_filtradekombinationer
            ' DoEvents lets the label and grid repaint between filters during a long run.
            My.Application.DoEvents()
        Next aktivt_tvingat_filter
    End Sub
    ''' <summary>
    ''' Does the same as the seven-run routine, but uses row 87 of the filter tables and counts
    ''' exact runs of six.
    ''' </summary>
    Public Sub Kontrollera_sexlingar_serie_1x2()
        Dim antalet_filtradekombinationer, i As Single
        Dim utdatasträng_singels_1X2, utdatasträng_dubbel_1X2, utdatasträng_trippel_1X2 As String
        Dim antal_Singels_1X2 As Byte
        Dim T_Filtret_utdatasträng As Byte
        For aktivt_tvingat_filter = 1 To antal_tvingat(87)
            antalet_filtradekombinationer = 0
            For i = 1 To antalet_kombinationer_utgangsram
                utdatasträng_singels_1X2 = "-" 'nödvändig
                utdatasträng_dubbel_1X2 = "-"
                utdatasträng_trippel_1X2 = "-"
                antal_Singels_1X2 = 0
                ' As before, the fallback below keeps all three strings one character per position
                ' and makes any unmarked outcome break a run.
                For Spelobjekt_index = 1 To spelobjekt
                    T_Filtret_utdatasträng = 0
                    If utgangssystem(aktivt_tvingatfilter(87, aktivt_tvingat_filter), Spelobjekt_index, 1) And Mid(filtreradenkelrad_usystem(i), Spelobjekt_index, 1) = "1" Then
                        utdatasträng_singels_1X2 = utdatasträng_singels_1X2 & "1" : utdatasträng_dubbel_1X2 = utdatasträng_dubbel_1X2 & "-" : utdatasträng_trippel_1X2 = utdatasträng_trippel_1X2 & "-"
                        T_Filtret_utdatasträng = 1
                    End If 'T_S
                    If utgangssystem(aktivt_tvingatfilter(87, aktivt_tvingat_filter), Spelobjekt_index, 2) And Mid(filtreradenkelrad_usystem(i), Spelobjekt_index, 1) = "2" Then
                        utdatasträng_singels_1X2 = utdatasträng_singels_1X2 & "-" : utdatasträng_dubbel_1X2 = utdatasträng_dubbel_1X2 & "2" : utdatasträng_trippel_1X2 = utdatasträng_trippel_1X2 & "-"
                        T_Filtret_utdatasträng = 1
                    End If 'T_S
                    If utgangssystem(aktivt_tvingatfilter(87, aktivt_tvingat_filter), Spelobjekt_index, 3) And Mid(filtreradenkelrad_usystem(i), Spelobjekt_index, 1) = "3" Then
                        utdatasträng_singels_1X2 = utdatasträng_singels_1X2 & "-" : utdatasträng_dubbel_1X2 = utdatasträng_dubbel_1X2 & "-" : utdatasträng_trippel_1X2 = utdatasträng_trippel_1X2 & "3"
                        T_Filtret_utdatasträng = 1
                    End If 'T_S
                    If T_Filtret_utdatasträng = 0 Then
                        utdatasträng_singels_1X2 = utdatasträng_singels_1X2 & "-" : utdatasträng_dubbel_1X2 = utdatasträng_dubbel_1X2 & "-" : utdatasträng_trippel_1X2 = utdatasträng_trippel_1X2 & "-"
                    End If
                Next Spelobjekt_index
                utdatasträng_singels_1X2 = utdatasträng_singels_1X2 & "-"
                utdatasträng_dubbel_1X2 = utdatasträng_dubbel_1X2 & "-"
                utdatasträng_trippel_1X2 = utdatasträng_trippel_1X2 & "-"
                ' The pattern "-111111-" finds a run of exactly six. In "-1111111-" it finds
                ' nothing, because the seventh digit sits where the closing dash would have to be.
                antal_Singels_1X2 = antal_Singels_1X2 + XAPI2000.StrCount(utdatasträng_singels_1X2, "-111111-")
                antal_Singels_1X2 = antal_Singels_1X2 + XAPI2000.StrCount(utdatasträng_dubbel_1X2, "-222222-")
                antal_Singels_1X2 = antal_Singels_1X2 + XAPI2000.StrCount(utdatasträng_trippel_1X2, "-333333-")
                ' A row survives only when the system's entry for its total count of six-runs
                ' across all three outcomes is True.
                If antal_serie_1x2_sexlingar_utgangssystem(aktivt_tvingatfilter(87, aktivt_tvingat_filter), antal_Singels_1X2) = True Then
                    antalet_filtradekombinationer = antalet_filtradekombinationer + 1
                    ' This is the same in-place packing as above and is safe for the same reason:
                    ' the write index never passes the read index.
                    filtreradenkelrad_usystem(antalet_filtradekombinationer) = filtreradenkelrad_usystem(i)
                End If
            Next i
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int((10000) * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = ("U-Serie sexlingar 1X2 ")
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = (aktivt_tvingatfilter(87, aktivt_tvingat_filter))
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = (antalet_filtradekombinationer)
            ' If the pool is empty when this filter starts, the row loop does not run, so the kept
            ' count stays 0.
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = (Int(10000 * antalet_filtradekombinationer / antalet_kombinationer_utgangsram) / 100)
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = (antalet_kombinationer_utgangsram - antalet_filtradekombinationer)
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = (Int(10000 * (antalet_kombinationer_utgangsram - antalet_filtradekombinationer) / antalet_kombinationer_utgangsram) / 100)
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = (Int(10000 * (antalet_filtradekombinationer / antalet_kombinationer_grundram_fast)) / 100)
            ' The next routine inherits this reduced pool, so the order in which the routines are
            ' called changes every percentage they report.
            antalet_kombinationer_utgangsram = antalet_filtradekombinationer
            My.Application.DoEvents()
        Next aktivt_tvingat_filter
    End Sub
    ''' <summary>
    ''' Uses row 86 of the filter tables and counts exact runs of five. Its typning flag chooses
    ''' whether positions whose outcome is not marked break a run or are skipped.
    ''' </summary>
    Public Sub Kontrollera_femlingar_serie_1x2()
        Dim antalet_filtradekombinationer, i As Single
        Dim utdatasträng_singels_1X2, utdatasträng_dubbel_1X2, utdatasträng_trippel_1X2 As String
        Dim antal_Singels_1X2 As Byte
        Dim T_Filtret_utdatasträng As Byte
        For aktivt_tvingat_filter = 1 To antal_tvingat(86)
            antalet_filtradekombinationer = 0
            For i = 1 To antalet_kombinationer_utgangsram
                utdatasträng_singels_1X2 = "-" 'nödvändig
                utdatasträng_dubbel_1X2 = "-"
                utdatasträng_trippel_1X2 = "-"
                antal_Singels_1X2 = 0
                For Spelobjekt_index = 1 To spelobjekt
                    T_Filtret_utdatasträng = 0
                    ' With typning False, the string is built exactly as in the seven-, six- and
                    ' three-run routines, one character per position.
                    If antal_serie_1x2_femlingar_utgangssystem_typning(aktivt_tvingatfilter(86, aktivt_tvingat_filter)) = False Then
                        If utgangssystem(aktivt_tvingatfilter(86, aktivt_tvingat_filter), Spelobjekt_index, 1) And Mid(filtreradenkelrad_usystem(i), Spelobjekt_index, 1) = "1" Then
                            utdatasträng_singels_1X2 = utdatasträng_singels_1X2 & "1" : utdatasträng_dubbel_1X2 = utdatasträng_dubbel_1X2 & "-" : utdatasträng_trippel_1X2 = utdatasträng_trippel_1X2 & "-"
                            T_Filtret_utdatasträng = 1
                        End If 'T_S
                        If utgangssystem(aktivt_tvingatfilter(86, aktivt_tvingat_filter), Spelobjekt_index, 2) And Mid(filtreradenkelrad_usystem(i), Spelobjekt_index, 1) = "2" Then
                            utdatasträng_singels_1X2 = utdatasträng_singels_1X2 & "-" : utdatasträng_dubbel_1X2 = utdatasträng_dubbel_1X2 & "2" : utdatasträng_trippel_1X2 = utdatasträng_trippel_1X2 & "-"
                            T_Filtret_utdatasträng = 1
                        End If 'T_S
                        If utgangssystem(aktivt_tvingatfilter(86, aktivt_tvingat_filter), Spelobjekt_index, 3) And Mid(filtreradenkelrad_usystem(i), Spelobjekt_index, 1) = "3" Then
                            utdatasträng_singels_1X2 = utdatasträng_singels_1X2 & "-" : utdatasträng_dubbel_1X2 = utdatasträng_dubbel_1X2 & "-" : utdatasträng_trippel_1X2 = utdatasträng_trippel_1X2 & "3"
                            T_Filtret_utdatasträng = 1
                        End If 'T_S
                        If T_Filtret_utdatasträng = 0 Then
                            utdatasträng_singels_1X2 = utdatasträng_singels_1X2 & "-" : utdatasträng_dubbel_1X2 = utdatasträng_dubbel_1X2 & "-" : utdatasträng_trippel_1X2 = utdatasträng_trippel_1X2 & "-"
                        End If
                    ElseIf utgangssystem(aktivt_tvingatfilter(86, aktivt_tvingat_filter), Spelobjekt_index, 1) Or utgangssystem(aktivt_tvingatfilter(86, aktivt_tvingat_filter), Spelobjekt_index, 2) Or utgangssystem(aktivt_tvingatfilter(86, aktivt_tvingat_filter), Spelobjekt_index, 3) Then
                        ' With typning True, a position appends a character only when the row's
                        ' outcome is marked there. A position that is unmarked, or whose outcome
                        ' is not marked, appends nothing, so it neither extends nor breaks a run;
                        ' only a matched outcome of another value breaks one.
                        If utgangssystem(aktivt_tvingatfilter(86, aktivt_tvingat_filter), Spelobjekt_index, 1) And Mid(filtreradenkelrad_usystem(i), Spelobjekt_index, 1) = "1" Then
                            utdatasträng_singels_1X2 = utdatasträng_singels_1X2 & "1" : utdatasträng_dubbel_1X2 = utdatasträng_dubbel_1X2 & "-" : utdatasträng_trippel_1X2 = utdatasträng_trippel_1X2 & "-"
                        End If 'T_S
                        If utgangssystem(aktivt_tvingatfilter(86, aktivt_tvingat_filter), Spelobjekt_index, 2) And Mid(filtreradenkelrad_usystem(i), Spelobjekt_index, 1) = "2" Then
                            utdatasträng_singels_1X2 = utdatasträng_singels_1X2 & "-" : utdatasträng_dubbel_1X2 = utdatasträng_dubbel_1X2 & "2" : utdatasträng_trippel_1X2 = utdatasträng_trippel_1X2 & "-"
                        End If 'T_S
                        If utgangssystem(aktivt_tvingatfilter(86, aktivt_tvingat_filter), Spelobjekt_index, 3) And Mid(filtreradenkelrad_usystem(i), Spelobjekt_index, 1) = "3" Then
                            utdatasträng_singels_1X2 = utdatasträng_singels_1X2 & "-" : utdatasträng_dubbel_1X2 = utdatasträng_dubbel_1X2 & "-" : utdatasträng_trippel_1X2 = utdatasträng_trippel_1X2 & "3"
                        End If 'T_S
                    End If
                Next Spelobjekt_index
                utdatasträng_singels_1X2 = utdatasträng_singels_1X2 & "-"
                utdatasträng_dubbel_1X2 = utdatasträng_dubbel_1X2 & "-"
                utdatasträng_trippel_1X2 = utdatasträng_trippel_1X2 & "-"
                ' Here is a trace: the system marks "1" at positions 1, 2, 4, 5 and 6 but nothing
                ' at 3, and the row is "111111". With typning False, the "1" string is "-11-111-",
                ' giving 0 matches. With typning True, position 3 is skipped, the string becomes
                ' "-11111-", and the count is 1.
                antal_Singels_1X2 = antal_Singels_1X2 + XAPI2000.StrCount(utdatasträng_singels_1X2, "-11111-")
                antal_Singels_1X2 = antal_Singels_1X2 + XAPI2000.StrCount(utdatasträng_dubbel_1X2, "-22222-")
                antal_Singels_1X2 = antal_Singels_1X2 + XAPI2000.StrCount(utdatasträng_trippel_1X2, "-33333-")
                ' The allowed-count table is looked up with the same system index that drove the
                ' string building, so typning changes only the count and never the lookup.
                If antal_serie_1x2_femlingar_utgangssystem(aktivt_tvingatfilter(86, aktivt_tvingat_filter), antal_Singels_1X2) = True Then
                    antalet_filtradekombinationer = antalet_filtradekombinationer + 1
                    filtreradenkelrad_usystem(antalet_filtradekombinationer) = filtreradenkelrad_usystem(i)
                End If
            Next i
            ' Progress advances once per filter whichever branch was taken, so the percentage does
            ' not depend on typning.
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int((10000) * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = ("U-Serie femlingar 1X2 ")
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = (aktivt_tvingatfilter(86, aktivt_tvingat_filter))
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = (antalet_filtradekombinationer)
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = (Int(10000 * antalet_filtradekombinationer / antalet_kombinationer_utgangsram) / 100)
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = (antalet_kombinationer_utgangsram - antalet_filtradekombinationer)
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = (Int(10000 * (antalet_kombinationer_utgangsram - antalet_filtradekombinationer) / antalet_kombinationer_utgangsram) / 100)
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = (Int(10000 * (antalet_filtradekombinationer / antalet_kombinationer_grundram_fast)) / 100)
            ' The femlingar survivors become the pool for whatever routine runs next.
            antalet_kombinationer_utgangsram = antalet_filtradekombinationer
            My.Application.DoEvents()
        Next aktivt_tvingat_filter
    End Sub
    ''' <summary>
    ''' Uses row 85 of the filter tables and counts exact runs of four, with the same typning switch
    ''' as the five-run routine.
    ''' </summary>
    Public Sub Kontrollera_fyrlingar_serie_1x2()
        Dim antalet_filtradekombinationer, i As Single
        Dim utdatasträng_singels_1X2, utdatasträng_dubbel_1X2, utdatasträng_trippel_1X2 As String
        Dim antal_Singels_1X2 As Byte
        Dim T_Filtret_utdatasträng As Byte
        For aktivt_tvingat_filter = 1 To antal_tvingat(85)
            antalet_filtradekombinationer = 0
            For i = 1 To antalet_kombinationer_utgangsram
                utdatasträng_singels_1X2 = "-" 'nödvändig
                utdatasträng_dubbel_1X2 = "-"
                utdatasträng_trippel_1X2 = "-"
                antal_Singels_1X2 = 0
                For Spelobjekt_index = 1 To spelobjekt
                    T_Filtret_utdatasträng = 0
                    ' The flag is read once per position but depends only on the system index, so
                    ' every position of a row follows the same branch.
                    If antal_serie_1x2_fyrlingar_utgangssystem_typning(aktivt_tvingatfilter(85, aktivt_tvingat_filter)) = False Then
                        If utgangssystem(aktivt_tvingatfilter(85, aktivt_tvingat_filter), Spelobjekt_index, 1) And Mid(filtreradenkelrad_usystem(i), Spelobjekt_index, 1) = "1" Then
                            utdatasträng_singels_1X2 = utdatasträng_singels_1X2 & "1" : utdatasträng_dubbel_1X2 = utdatasträng_dubbel_1X2 & "-" : utdatasträng_trippel_1X2 = utdatasträng_trippel_1X2 & "-"
                            T_Filtret_utdatasträng = 1
                        End If 'T_S
                        If utgangssystem(aktivt_tvingatfilter(85, aktivt_tvingat_filter), Spelobjekt_index, 2) And Mid(filtreradenkelrad_usystem(i), Spelobjekt_index, 1) = "2" Then
                            utdatasträng_singels_1X2 = utdatasträng_singels_1X2 & "-" : utdatasträng_dubbel_1X2 = utdatasträng_dubbel_1X2 & "2" : utdatasträng_trippel_1X2 = utdatasträng_trippel_1X2 & "-"
                            T_Filtret_utdatasträng = 1
                        End If 'T_S
                        If utgangssystem(aktivt_tvingatfilter(85, aktivt_tvingat_filter), Spelobjekt_index, 3) And Mid(filtreradenkelrad_usystem(i), Spelobjekt_index, 1) = "3" Then
                            utdatasträng_singels_1X2 = utdatasträng_singels_1X2 & "-" : utdatasträng_dubbel_1X2 = utdatasträng_dubbel_1X2 & "-" : utdatasträng_trippel_1X2 = utdatasträng_trippel_1X2 & "3"
                            T_Filtret_utdatasträng = 1
                        End If 'T_S
                        If T_Filtret_utdatasträng = 0 Then
                            utdatasträng_singels_1X2 = utdatasträng_singels_1X2 & "-" : utdatasträng_dubbel_1X2 = utdatasträng_dubbel_1X2 & "-" : utdatasträng_trippel_1X2 = utdatasträng_trippel_1X2 & "-"
                        End If
                    ElseIf utgangssystem(aktivt_tvingatfilter(85, aktivt_tvingat_filter), Spelobjekt_index, 1) Or utgangssystem(aktivt_tvingatfilter(85, aktivt_tvingat_filter), Spelobjekt_index, 2) Or utgangssystem(aktivt_tvingatfilter(85, aktivt_tvingat_filter), Spelobjekt_index, 3) Then
                        ' In this branch T_Filtret_utdatasträng is never set and no dash fallback
                        ' runs, which is why unmatched positions leave no trace in the strings.
                        If utgangssystem(aktivt_tvingatfilter(85, aktivt_tvingat_filter), Spelobjekt_index, 1) And Mid(filtreradenkelrad_usystem(i), Spelobjekt_index, 1) = "1" Then
                            utdatasträng_singels_1X2 = utdatasträng_singels_1X2 & "1" : utdatasträng_dubbel_1X2 = utdatasträng_dubbel_1X2 & "-" : utdatasträng_trippel_1X2 = utdatasträng_trippel_1X2 & "-"
                        End If 'T_S
                        If utgangssystem(aktivt_tvingatfilter(85, aktivt_tvingat_filter), Spelobjekt_index, 2) And Mid(filtreradenkelrad_usystem(i), Spelobjekt_index, 1) = "2" Then
                            utdatasträng_singels_1X2 = utdatasträng_singels_1X2 & "-" : utdatasträng_dubbel_1X2 = utdatasträng_dubbel_1X2 & "2" : utdatasträng_trippel_1X2 = utdatasträng_trippel_1X2 & "-"
                        End If 'T_S
                        If utgangssystem(aktivt_tvingatfilter(85, aktivt_tvingat_filter), Spelobjekt_index, 3) And Mid(filtreradenkelrad_usystem(i), Spelobjekt_index, 1) = "3" Then
                            utdatasträng_singels_1X2 = utdatasträng_singels_1X2 & "-" : utdatasträng_dubbel_1X2 = utdatasträng_dubbel_1X2 & "-" : utdatasträng_trippel_1X2 = utdatasträng_trippel_1X2 & "3"
                        End If 'T_S
                    End If
                Next Spelobjekt_index
                utdatasträng_singels_1X2 = utdatasträng_singels_1X2 & "-"
                utdatasträng_dubbel_1X2 = utdatasträng_dubbel_1X2 & "-"
                utdatasträng_trippel_1X2 = utdatasträng_trippel_1X2 & "-"
                ' For example, the "1" string "-1111-111-" adds one: the run of three does not
                ' match "-1111-", and a run of five would not match either.
                antal_Singels_1X2 = antal_Singels_1X2 + XAPI2000.StrCount(utdatasträng_singels_1X2, "-1111-")
                antal_Singels_1X2 = antal_Singels_1X2 + XAPI2000.StrCount(utdatasträng_dubbel_1X2, "-2222-")
                antal_Singels_1X2 = antal_Singels_1X2 + XAPI2000.StrCount(utdatasträng_trippel_1X2, "-3333-")
                ' The summed count across the "1", "2" and "3" strings selects the table entry, so
                ' runs of four in different outcomes add together.
                If antal_serie_1x2_fyrlingar_utgangssystem(aktivt_tvingatfilter(85, aktivt_tvingat_filter), antal_Singels_1X2) = True Then
                    antalet_filtradekombinationer = antalet_filtradekombinationer + 1
                    filtreradenkelrad_usystem(antalet_filtradekombinationer) = filtreradenkelrad_usystem(i)
                End If
            Next i
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int((10000) * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            ' Column 0 holds a fixed label per routine, so a reader can tell which run length each
            ' grid row came from.
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = ("U-Serie Fyrlingar 1X2 ")
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = (aktivt_tvingatfilter(85, aktivt_tvingat_filter))
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = (antalet_filtradekombinationer)
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = (Int(10000 * antalet_filtradekombinationer / antalet_kombinationer_utgangsram) / 100)
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = (antalet_kombinationer_utgangsram - antalet_filtradekombinationer)
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = (Int(10000 * (antalet_kombinationer_utgangsram - antalet_filtradekombinationer) / antalet_kombinationer_utgangsram) / 100)
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = (Int(10000 * (antalet_filtradekombinationer / antalet_kombinationer_grundram_fast)) / 100)
            ' The pool size is updated only after all grid cells have been written, because cells
            ' 3 to 5 still need the size from before this filter.
            antalet_kombinationer_utgangsram = antalet_filtradekombinationer
            My.Application.DoEvents()
        Next aktivt_tvingat_filter
    End Sub
    ''' <summary>
    ''' Uses row 84 of the filter tables and counts exact runs of three, the shortest length handled
    ''' here.
    ''' </summary>
    Public Sub Kontrollera_tripplar_serie_1x2()
        Dim antalet_filtradekombinationer, i As Single
        Dim utdatasträng_singels_1X2, utdatasträng_dubbel_1X2, utdatasträng_trippel_1X2 As String
        Dim antal_Singels_1X2 As Byte
        Dim T_Filtret_utdatasträng As Byte
        For aktivt_tvingat_filter = 1 To antal_tvingat(84)
            antalet_filtradekombinationer = 0
            For i = 1 To antalet_kombinationer_utgangsram
                utdatasträng_singels_1X2 = "-" 'nödvändig
                utdatasträng_dubbel_1X2 = "-"
                utdatasträng_trippel_1X2 = "-"
                antal_Singels_1X2 = 0
                For Spelobjekt_index = 1 To spelobjekt
                    T_Filtret_utdatasträng = 0
                    ' The three checks test different row characters, so at most one of them can
                    ' fire for any position.
                    If utgangssystem(aktivt_tvingatfilter(84, aktivt_tvingat_filter), Spelobjekt_index, 1) And Mid(filtreradenkelrad_usystem(i), Spelobjekt_index, 1) = "1" Then
                        utdatasträng_singels_1X2 = utdatasträng_singels_1X2 & "1" : utdatasträng_dubbel_1X2 = utdatasträng_dubbel_1X2 & "-" : utdatasträng_trippel_1X2 = utdatasträng_trippel_1X2 & "-"
                        T_Filtret_utdatasträng = 1
                    End If 'T_S
                    If utgangssystem(aktivt_tvingatfilter(84, aktivt_tvingat_filter), Spelobjekt_index, 2) And Mid(filtreradenkelrad_usystem(i), Spelobjekt_index, 1) = "2" Then
                        utdatasträng_singels_1X2 = utdatasträng_singels_1X2 & "-" : utdatasträng_dubbel_1X2 = utdatasträng_dubbel_1X2 & "2" : utdatasträng_trippel_1X2 = utdatasträng_trippel_1X2 & "-"
                        T_Filtret_utdatasträng = 1
                    End If 'T_S
                    If utgangssystem(aktivt_tvingatfilter(84, aktivt_tvingat_filter), Spelobjekt_index, 3) And Mid(filtreradenkelrad_usystem(i), Spelobjekt_index, 1) = "3" Then
                        utdatasträng_singels_1X2 = utdatasträng_singels_1X2 & "-" : utdatasträng_dubbel_1X2 = utdatasträng_dubbel_1X2 & "-" : utdatasträng_trippel_1X2 = utdatasträng_trippel_1X2 & "3"
                        T_Filtret_utdatasträng = 1
                    End If 'T_S
                    ' Without this dash, a position whose outcome is not marked would drop out of
                    ' the strings and join the runs on either side of it.
                    If T_Filtret_utdatasträng = 0 Then
                        utdatasträng_singels_1X2 = utdatasträng_singels_1X2 & "-" : utdatasträng_dubbel_1X2 = utdatasträng_dubbel_1X2 & "-" : utdatasträng_trippel_1X2 = utdatasträng_trippel_1X2 & "-"
                    End If
                Next Spelobjekt_index
                utdatasträng_singels_1X2 = utdatasträng_singels_1X2 & "-"
                utdatasträng_dubbel_1X2 = utdatasträng_dubbel_1X2 & "-"
                utdatasträng_trippel_1X2 = utdatasträng_trippel_1X2 & "-"
                ' Here is a trace with 5 positions, "1" marked everywhere, "2" and "3" marked
                ' nowhere, and the row "11121". The "1" string becomes "-111-1-": position 4 falls
                ' back to a dash, and the lone "1" is too short. That gives one match, so the
                ' count is 1.
                antal_Singels_1X2 = antal_Singels_1X2 + XAPI2000.StrCount(utdatasträng_singels_1X2, "-111-")
                antal_Singels_1X2 = antal_Singels_1X2 + XAPI2000.StrCount(utdatasträng_dubbel_1X2, "-222-")
                antal_Singels_1X2 = antal_Singels_1X2 + XAPI2000.StrCount(utdatasträng_trippel_1X2, "-333-")
                ' The row is kept only if entry 1 for this system is True; if the table is False
                ' at the row's count, the row is dropped.
                If antal_serie_1x2_tripplar_utgangssystem(aktivt_tvingatfilter(84, aktivt_tvingat_filter), antal_Singels_1X2) = True Then
                    antalet_filtradekombinationer = antalet_filtradekombinationer + 1
                    filtreradenkelrad_usystem(antalet_filtradekombinationer) = filtreradenkelrad_usystem(i)
                End If
            Next i
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int((10000) * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = ("U-Serie Tripplar 1X2 ")
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = (aktivt_tvingatfilter(84, aktivt_tvingat_filter))
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = (antalet_filtradekombinationer)
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = (Int(10000 * antalet_filtradekombinationer / antalet_kombinationer_utgangsram) / 100)
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = (antalet_kombinationer_utgangsram - antalet_filtradekombinationer)
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = (Int(10000 * (antalet_kombinationer_utgangsram - antalet_filtradekombinationer) / antalet_kombinationer_utgangsram) / 100)
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = (Int(10000 * (antalet_filtradekombinationer / antalet_kombinationer_grundram_fast)) / 100)
            ' After the last filter, antalet_kombinationer_utgangsram holds the final surviving
            ' count, and rows 1 to that count of filtreradenkelrad_usystem hold the surviving
            ' rows.
            antalet_kombinationer_utgangsram = antalet_filtradekombinationer
            My.Application.DoEvents()
        Next aktivt_tvingat_filter
    End Sub
End Class
