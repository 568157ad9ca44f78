Imports System.Windows.Forms
Imports Newtonsoft.Json.Linq
Imports System.Math
Partial Public Class Form17
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs every active nine-run filter (slot 144) in turn over the current rows. The filters are
    ''' chained: each one scans only the rows the previous one kept and moves its survivors to the
    ''' front of filtreradenkelrad_usystem. It then logs one grid row and lowers
    ''' antalet_kombinationer_utgangsram to the survivor count. It reads and updates the shared
    ''' counters antalet_kombinationer_utgangsram, antalfilter and testade_utgangsrader, so these
    ''' must hold consistent values before the call.
    ''' </summary>
    Sub Kontrollera_niolingar_serie_tabell_fat()
        ' X indexes rows and Z indexes positions within a row. The kept-row counter also serves as
        ' the write index for compaction.
        Dim X, Z, antalet_kombinationer_utgangsram_efter_filter As Single

        Dim streck1, streck2, streck3 As String
        ' Number of matching runs found in the current row. The filter check compares it against
        ' what the filter allows.
        Dim antal_allmanlangsta_forekomst As Byte
        Dim enkelrad_u As String
        antalet_kombinationer_utgangsram_efter_filter = 0
        ' u walks the filters of this kind. aktivt_tvingatfilter(144, u) gives the filter number
        ' that indexes utgangssystem and e_tecken_utgangsram_serie_FAT.
        For u = 1 To antal_tvingat(144) ' Kontrollerar först kombinationer vars längsta kedja av en typ förkommer X ggr
            ' Reset for each filter so that its count and write index start from the front of the
            ' array.
            antalet_kombinationer_utgangsram_efter_filter = 0
            ' The bound is the count left by the previous filter, so rows removed earlier are
            ' never revisited. Slots past the bound hold stale rows.
            For X = 1 To antalet_kombinationer_utgangsram
                ' Each of the three strings starts with a dash so that a run at the very start of
                ' the row still has a dash before it.
                streck1 = "-"
                streck2 = "-"
                streck3 = "-"
                enkelrad_u = ""
                antal_allmanlangsta_forekomst = 0
                ' Builds enkelrad_u one character per position. If the row's outcome at Z belongs
                ' to the filter's frame in utgangssystem, the value of
                ' e_tecken_utgangsram_serie_FAT for that filter, outcome and position is appended.
                For Z = 1 To spelobjekt
                    If Mid(filtreradenkelrad_usystem(X), Z, 1) = "1" And utgangssystem(aktivt_tvingatfilter(144, u), Z, 1) = True Then
                        enkelrad_u = enkelrad_u & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(144, u), 1, Z)
                    End If
                    If Mid(filtreradenkelrad_usystem(X), Z, 1) = "2" And utgangssystem(aktivt_tvingatfilter(144, u), Z, 2) = True Then
                        enkelrad_u = enkelrad_u & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(144, u), 2, Z)
                    End If
                    If Mid(filtreradenkelrad_usystem(X), Z, 1) = "3" And utgangssystem(aktivt_tvingatfilter(144, u), Z, 3) = True Then
                        enkelrad_u = enkelrad_u & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(144, u), 3, Z)
                    End If
                    ' An outcome outside the frame appends a dash, which breaks any run through
                    ' that position. A row character other than 1, 2 or 3 appends nothing, so the
                    ' next positions close up.
                    If Mid(filtreradenkelrad_usystem(X), Z, 1) = "1" And utgangssystem(aktivt_tvingatfilter(144, u), Z, 1) = False Then
                        enkelrad_u = enkelrad_u & "-"
                    End If
                    If Mid(filtreradenkelrad_usystem(X), Z, 1) = "2" And utgangssystem(aktivt_tvingatfilter(144, u), Z, 2) = False Then
                        enkelrad_u = enkelrad_u & "-"
                    End If
                    If Mid(filtreradenkelrad_usystem(X), Z, 1) = "3" And utgangssystem(aktivt_tvingatfilter(144, u), Z, 3) = False Then
                        enkelrad_u = enkelrad_u & "-"
                    End If


                Next

                ' One copy per outcome, so that runs of 1, 2 and 3 are counted separately.
                streck1 = streck1 & enkelrad_u
                streck2 = streck2 & enkelrad_u
                streck3 = streck3 & enkelrad_u

                ' Each copy is passed to StrRep with the two other outcome characters and a dash.
                ' The aim is that streck1 keeps only 1s and dashes, streck2 only 2s and streck3
                ' only 3s.
                StrRep("2", "-", streck1)
                StrRep("3", "-", streck1)
                StrRep("1", "-", streck2)
                StrRep("3", "-", streck2)
                StrRep("1", "-", streck3)
                StrRep("2", "-", streck3)
                ' The closing dash pairs with the opening one, so a run ending at the last
                ' position matches the same bounded pattern as a run in the middle.
                streck1 = streck1 + "-"
                streck2 = streck2 + "-"
                streck3 = streck3 + "-"
                ' Each pattern is nine equal characters with a dash on both sides, so it can match
                ' a run of exactly nine but not part of a longer run. Example: if streck1 is
                ' "-111111111-----" it adds 1, while "-1111111111----" (ten 1s) adds 0. The counts
                ' for the three outcomes are summed.
                antal_allmanlangsta_forekomst = antal_allmanlangsta_forekomst + StrCount(streck1, "-111111111-") + StrCount(streck2, "-222222222-") + StrCount(streck3, "-333333333-")
                ' The keep-or-drop decision for the row rests on this count together with the
                ' filter number.
                If e_tecken_ratt_utgangsram_serie_niolingar_FAT(aktivt_tvingatfilter(144, u), antal_allmanlangsta_forekomst) Then
                    antalet_kombinationer_utgangsram_efter_filter += 1
                    ' In-place compaction. The write index never exceeds X, so every row is read
                    ' before its slot can be overwritten, and kept rows stay in their original
                    ' order.
                    filtreradenkelrad_usystem(antalet_kombinationer_utgangsram_efter_filter) = filtreradenkelrad_usystem(X)

                End If
            Next
            ' Progress across all filters of the run, cut to two decimals. For example, 3 of 8
            ' filters gives Int(3750) / 100 = 37.5 %.
            testade_utgangsrader += 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"

            ' antalfilter must equal the grid's row count before Add, because the new row is
            ' addressed as antalfilter - 1 after the increment.
            DataGridView2.Rows.Add()

            antalfilter += 1


            ' Columns are: filter kind, filter number, rows kept, percent kept, rows removed,
            ' percent removed, and percent of antalet_kombinationer_grundram_fast still kept.
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie niolingar FAT-tabell "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(144, u)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antalet_kombinationer_utgangsram_efter_filter
            ' Percent of the rows this filter received, cut to two decimals. For example, 1234
            ' kept of 5000 gives Int(2468) / 100 = 24.68. Columns 3 to 5 need the old row count,
            ' so they must be written before it is overwritten below.
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antalet_kombinationer_utgangsram_efter_filter / antalet_kombinationer_utgangsram) / 100

            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antalet_kombinationer_utgangsram_efter_filter
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antalet_kombinationer_utgangsram_efter_filter) / antalet_kombinationer_utgangsram) / 100
            ' Measured against the fixed base count rather than this filter's input, so it shows
            ' the combined reduction of every filter applied so far.
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antalet_kombinationer_utgangsram_efter_filter / antalet_kombinationer_grundram_fast)) / 100
            ' Passes the survivor count on to the next filter u and to any filter method that runs
            ' afterwards.
            antalet_kombinationer_utgangsram = antalet_kombinationer_utgangsram_efter_filter

            ' Lets the form repaint Label6 and the grid between filters. Other queued UI events
            ' can also run in the middle of the chain.
            My.Application.DoEvents()



        Next
    End Sub


    ''' <summary>
    ''' The same chained pass as the nine-run method, but for slot 143 and runs of exactly eight,
    ''' checked with e_tecken_ratt_utgangsram_serie_attlingar_FAT. It shares the row array and
    ''' counters, so the order in which these methods are called decides which rows each filter
    ''' sees.
    ''' </summary>
    Sub Kontrollera_attlingar_serie_tabell_fat()
        Dim X, Z, antalet_kombinationer_utgangsram_efter_filter As Single

        Dim streck1, streck2, streck3 As String
        Dim antal_allmanlangsta_forekomst As Byte
        Dim enkelrad_u As String
        antalet_kombinationer_utgangsram_efter_filter = 0
        ' Each slot-143 filter scans only the rows kept by the filter before it.
        For u = 1 To antal_tvingat(143) ' Kontrollerar först kombinationer vars längsta kedja av en typ förkommer X ggr
            antalet_kombinationer_utgangsram_efter_filter = 0
            For X = 1 To antalet_kombinationer_utgangsram
                streck1 = "-"
                streck2 = "-"
                streck3 = "-"
                enkelrad_u = ""
                antal_allmanlangsta_forekomst = 0
                ' The row string is built as in the nine-run pass: a table value where the outcome
                ' is in the frame, a dash where it is not.
                For Z = 1 To spelobjekt
                    If Mid(filtreradenkelrad_usystem(X), Z, 1) = "1" And utgangssystem(aktivt_tvingatfilter(143, u), Z, 1) = True Then
                        enkelrad_u = enkelrad_u & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(143, u), 1, Z)
                    End If
                    If Mid(filtreradenkelrad_usystem(X), Z, 1) = "2" And utgangssystem(aktivt_tvingatfilter(143, u), Z, 2) = True Then
                        enkelrad_u = enkelrad_u & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(143, u), 2, Z)
                    End If
                    If Mid(filtreradenkelrad_usystem(X), Z, 1) = "3" And utgangssystem(aktivt_tvingatfilter(143, u), Z, 3) = True Then
                        enkelrad_u = enkelrad_u & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(143, u), 3, Z)
                    End If
                    If Mid(filtreradenkelrad_usystem(X), Z, 1) = "1" And utgangssystem(aktivt_tvingatfilter(143, u), Z, 1) = False Then
                        enkelrad_u = enkelrad_u & "-"
                    End If
                    If Mid(filtreradenkelrad_usystem(X), Z, 1) = "2" And utgangssystem(aktivt_tvingatfilter(143, u), Z, 2) = False Then
                        enkelrad_u = enkelrad_u & "-"
                    End If
                    If Mid(filtreradenkelrad_usystem(X), Z, 1) = "3" And utgangssystem(aktivt_tvingatfilter(143, u), Z, 3) = False Then
                        enkelrad_u = enkelrad_u & "-"
                    End If


                Next

                streck1 = streck1 & enkelrad_u
                streck2 = streck2 & enkelrad_u
                streck3 = streck3 & enkelrad_u

                ' Each copy is reduced toward a single outcome before counting.
                StrRep("2", "-", streck1)
                StrRep("3", "-", streck1)
                StrRep("1", "-", streck2)
                StrRep("3", "-", streck2)
                StrRep("1", "-", streck3)
                StrRep("2", "-", streck3)
                streck1 = streck1 + "-"
                streck2 = streck2 + "-"
                streck3 = streck3 + "-"
                ' The dash bounds mean a nine-long run does not match the eight-long pattern. A
                ' row with "-111111111-" adds 0 here, while "-11111111-" adds 1.
                antal_allmanlangsta_forekomst = antal_allmanlangsta_forekomst + StrCount(streck1, "-11111111-") + StrCount(streck2, "-22222222-") + StrCount(streck3, "-33333333-")
                If e_tecken_ratt_utgangsram_serie_attlingar_FAT(aktivt_tvingatfilter(143, u), antal_allmanlangsta_forekomst) Then
                    antalet_kombinationer_utgangsram_efter_filter += 1
                    ' The write index never passes X, so compaction cannot overwrite a row that is
                    ' still unread.
                    filtreradenkelrad_usystem(antalet_kombinationer_utgangsram_efter_filter) = filtreradenkelrad_usystem(X)

                End If
            Next
            testade_utgangsrader += 1
            ' Shares its progress counters with the other filter methods, so the percentage keeps
            ' climbing across them.
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"

            DataGridView2.Rows.Add()

            antalfilter += 1


            ' Fills the same seven columns as the nine-run method.
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie åttlingar FAT-tabell "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(143, u)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antalet_kombinationer_utgangsram_efter_filter
            ' Must be computed before the row count is replaced below.
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antalet_kombinationer_utgangsram_efter_filter / antalet_kombinationer_utgangsram) / 100

            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antalet_kombinationer_utgangsram_efter_filter
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antalet_kombinationer_utgangsram_efter_filter) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antalet_kombinationer_utgangsram_efter_filter / antalet_kombinationer_grundram_fast)) / 100
            ' The next filter in slot 143 sees only these survivors.
            antalet_kombinationer_utgangsram = antalet_kombinationer_utgangsram_efter_filter

            ' Keeps the progress label and grid updating between filters.
            My.Application.DoEvents()



        Next
    End Sub


    ''' <summary>
    ''' The same chained pass for slot 143's neighbour, slot 142, with runs of exactly seven checked
    ''' by e_tecken_ratt_utgangsram_serie_sjulingar_FAT.
    ''' </summary>
    Sub Kontrollera_sjulingar_serie_tabell_fat()
        Dim X, Z, antalet_kombinationer_utgangsram_efter_filter As Single

        Dim streck1, streck2, streck3 As String
        Dim antal_allmanlangsta_forekomst As Byte
        Dim enkelrad_u As String
        antalet_kombinationer_utgangsram_efter_filter = 0
        ' Each slot-142 filter works on the survivors of the previous one.
        For u = 1 To antal_tvingat(142) ' Kontrollerar först kombinationer vars längsta kedja av en typ förkommer X ggr
            antalet_kombinationer_utgangsram_efter_filter = 0
            For X = 1 To antalet_kombinationer_utgangsram
                streck1 = "-"
                streck2 = "-"
                streck3 = "-"
                enkelrad_u = ""
                antal_allmanlangsta_forekomst = 0
                ' A dash replaces any outcome outside the filter's frame, splitting runs at that
                ' position.
                For Z = 1 To spelobjekt
                    If Mid(filtreradenkelrad_usystem(X), Z, 1) = "1" And utgangssystem(aktivt_tvingatfilter(142, u), Z, 1) = True Then
                        enkelrad_u = enkelrad_u & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(142, u), 1, Z)
                    End If
                    If Mid(filtreradenkelrad_usystem(X), Z, 1) = "2" And utgangssystem(aktivt_tvingatfilter(142, u), Z, 2) = True Then
                        enkelrad_u = enkelrad_u & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(142, u), 2, Z)
                    End If
                    If Mid(filtreradenkelrad_usystem(X), Z, 1) = "3" And utgangssystem(aktivt_tvingatfilter(142, u), Z, 3) = True Then
                        enkelrad_u = enkelrad_u & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(142, u), 3, Z)
                    End If
                    If Mid(filtreradenkelrad_usystem(X), Z, 1) = "1" And utgangssystem(aktivt_tvingatfilter(142, u), Z, 1) = False Then
                        enkelrad_u = enkelrad_u & "-"
                    End If
                    If Mid(filtreradenkelrad_usystem(X), Z, 1) = "2" And utgangssystem(aktivt_tvingatfilter(142, u), Z, 2) = False Then
                        enkelrad_u = enkelrad_u & "-"
                    End If
                    If Mid(filtreradenkelrad_usystem(X), Z, 1) = "3" And utgangssystem(aktivt_tvingatfilter(142, u), Z, 3) = False Then
                        enkelrad_u = enkelrad_u & "-"
                    End If


                Next

                streck1 = streck1 & enkelrad_u
                streck2 = streck2 & enkelrad_u
                streck3 = streck3 & enkelrad_u

                StrRep("2", "-", streck1)
                StrRep("3", "-", streck1)
                StrRep("1", "-", streck2)
                StrRep("3", "-", streck2)
                StrRep("1", "-", streck3)
                StrRep("2", "-", streck3)
                streck1 = streck1 + "-"
                streck2 = streck2 + "-"
                streck3 = streck3 + "-"
                ' Example: if enkelrad_u is "1111111-22222", streck1 "-1111111-------" adds 1.
                ' streck2 "--------22222-" adds 0 because it has only five 2s, so the total is 1.
                antal_allmanlangsta_forekomst = antal_allmanlangsta_forekomst + StrCount(streck1, "-1111111-") + StrCount(streck2, "-2222222-") + StrCount(streck3, "-3333333-")
                If e_tecken_ratt_utgangsram_serie_sjulingar_FAT(aktivt_tvingatfilter(142, u), antal_allmanlangsta_forekomst) Then
                    antalet_kombinationer_utgangsram_efter_filter += 1
                    ' Survivors are packed to the front in their original order.
                    filtreradenkelrad_usystem(antalet_kombinationer_utgangsram_efter_filter) = filtreradenkelrad_usystem(X)

                End If
            Next
            testade_utgangsrader += 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"

            DataGridView2.Rows.Add()

            antalfilter += 1


            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie sjulingar FAT-tabell "
            ' Logs the filter number from slot 142.
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(142, u)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antalet_kombinationer_utgangsram_efter_filter
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antalet_kombinationer_utgangsram_efter_filter / antalet_kombinationer_utgangsram) / 100

            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antalet_kombinationer_utgangsram_efter_filter
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antalet_kombinationer_utgangsram_efter_filter) / antalet_kombinationer_utgangsram) / 100
            ' Percent of the fixed base count still kept after all filters so far.
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antalet_kombinationer_utgangsram_efter_filter / antalet_kombinationer_grundram_fast)) / 100
            ' Shrinks the frame for the next filter.
            antalet_kombinationer_utgangsram = antalet_kombinationer_utgangsram_efter_filter

            My.Application.DoEvents()



        Next
    End Sub


    ''' <summary>
    ''' The same chained pass for slot 141, with runs of exactly six checked by
    ''' e_tecken_ratt_utgangsram_serie_sexlingar_FAT.
    ''' </summary>
    Sub Kontrollera_sexlingar_serie_tabell_fat()
        Dim X, Z, antalet_kombinationer_utgangsram_efter_filter As Single

        Dim streck1, streck2, streck3 As String
        Dim antal_allmanlangsta_forekomst As Byte
        Dim enkelrad_u As String
        antalet_kombinationer_utgangsram_efter_filter = 0
        ' Each slot-141 filter scans only rows kept so far.
        For u = 1 To antal_tvingat(141) ' Kontrollerar först kombinationer vars längsta kedja av en typ förkommer X ggr
            antalet_kombinationer_utgangsram_efter_filter = 0
            For X = 1 To antalet_kombinationer_utgangsram
                streck1 = "-"
                streck2 = "-"
                streck3 = "-"
                enkelrad_u = ""
                antal_allmanlangsta_forekomst = 0
                For Z = 1 To spelobjekt
                    If Mid(filtreradenkelrad_usystem(X), Z, 1) = "1" And utgangssystem(aktivt_tvingatfilter(141, u), Z, 1) = True Then
                        enkelrad_u = enkelrad_u & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(141, u), 1, Z)
                    End If
                    If Mid(filtreradenkelrad_usystem(X), Z, 1) = "2" And utgangssystem(aktivt_tvingatfilter(141, u), Z, 2) = True Then
                        enkelrad_u = enkelrad_u & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(141, u), 2, Z)
                    End If
                    If Mid(filtreradenkelrad_usystem(X), Z, 1) = "3" And utgangssystem(aktivt_tvingatfilter(141, u), Z, 3) = True Then
                        enkelrad_u = enkelrad_u & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(141, u), 3, Z)
                    End If
                    If Mid(filtreradenkelrad_usystem(X), Z, 1) = "1" And utgangssystem(aktivt_tvingatfilter(141, u), Z, 1) = False Then
                        enkelrad_u = enkelrad_u & "-"
                    End If
                    If Mid(filtreradenkelrad_usystem(X), Z, 1) = "2" And utgangssystem(aktivt_tvingatfilter(141, u), Z, 2) = False Then
                        enkelrad_u = enkelrad_u & "-"
                    End If
                    If Mid(filtreradenkelrad_usystem(X), Z, 1) = "3" And utgangssystem(aktivt_tvingatfilter(141, u), Z, 3) = False Then
                        enkelrad_u = enkelrad_u & "-"
                    End If


                Next

                streck1 = streck1 & enkelrad_u
                streck2 = streck2 & enkelrad_u
                streck3 = streck3 & enkelrad_u

                StrRep("2", "-", streck1)
                StrRep("3", "-", streck1)
                StrRep("1", "-", streck2)
                StrRep("3", "-", streck2)
                StrRep("1", "-", streck3)
                StrRep("2", "-", streck3)
                streck1 = streck1 + "-"
                streck2 = streck2 + "-"
                streck3 = streck3 + "-"
                ' Example: if enkelrad_u is "111111-222222", streck1 "-111111--------" adds 1 and
                ' streck2 "--------222222-" adds 1. The total of 2 is what the filter check
                ' receives.
                antal_allmanlangsta_forekomst = antal_allmanlangsta_forekomst + StrCount(streck1, "-111111-") + StrCount(streck2, "-222222-") + StrCount(streck3, "-333333-")
                If e_tecken_ratt_utgangsram_serie_sexlingar_FAT(aktivt_tvingatfilter(141, u), antal_allmanlangsta_forekomst) Then
                    antalet_kombinationer_utgangsram_efter_filter += 1
                    ' The write index stays at or below X, so no unread row is overwritten.
                    filtreradenkelrad_usystem(antalet_kombinationer_utgangsram_efter_filter) = filtreradenkelrad_usystem(X)
                End If
            Next
            testade_utgangsrader += 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"

            DataGridView2.Rows.Add()

            antalfilter += 1


            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie sexlingar FAT-tabell "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(141, u)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antalet_kombinationer_utgangsram_efter_filter
            ' Kept percentage, measured against this filter's input count.
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * antalet_kombinationer_utgangsram_efter_filter / antalet_kombinationer_utgangsram) / 100

            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antalet_kombinationer_utgangsram_efter_filter
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antalet_kombinationer_utgangsram_efter_filter) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antalet_kombinationer_utgangsram_efter_filter / antalet_kombinationer_grundram_fast)) / 100
            ' Later filters work only on these survivors.
            antalet_kombinationer_utgangsram = antalet_kombinationer_utgangsram_efter_filter

            ' Gives the form a chance to redraw after each slot-141 filter.
            My.Application.DoEvents()



        Next
    End Sub


End Class
