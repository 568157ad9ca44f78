Imports Microsoft.VisualBasic.FileIO.FileSystem
Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies each active forced filter in slot 140 to the current row list, one filter after
    ''' another, and keeps only the rows whose count of exact five-sign runs that filter accepts.
    ''' The three methods below repeat the same steps for slots 139, 138 and 137, with runs of four,
    ''' three and two.
    ''' </summary>
    Sub Kontrollera_femlingar_serie_tabell_fat()
        ' The loop indices and the kept count are Single. Whole numbers stay exact in a Single
        ' only up to 16,777,216, which bounds how many rows can be counted exactly.
        Dim x, y, z, antalet_kombinationer_korrekta, rader_korrekta, kollrad, kollkolumn, j2, k, xy As Single
        Dim x1, y1, z1, tecken, xyz As String
        ' antaldubbletter_rad is a Byte, so the run count passed to the check must stay within 0
        ' to 255.
        Dim antaldubbletter_rad, antaltrippel_rad, antaldubbletter_kolumn As Byte
        ' antal_tvingat(140) sets the number of passes, so a value of zero runs none and leaves
        ' the row list untouched. Each pass reads its filter number from aktivt_tvingatfilter(140,
        ' x).
        For x = 1 To antal_tvingat(140) 'X-loop

            ' This is reset for every filter because it is both the kept count and the next write
            ' position in filtreradenkelrad_usystem.
            antalet_kombinationer_korrekta = 0
            ' Only the first antalet_kombinationer_utgangsram entries are live. Entries past that
            ' point are left over from earlier passes and are never read.
            For y = 1 To antalet_kombinationer_utgangsram 'Y-loop rad - rad med korrekt antal spelobjekt i varje rad

                ' The three copies start with a dash, so a run that begins in the first column
                ' still has a dash on its left and can match the patterns counted below.
                x1 = "-"
                y1 = "-"
                z1 = "-"
                tecken = ""
                antaldubbletter_rad = 0

                ' Builds tecken with one character for each column holding 1, 2 or 3. It takes the
                ' filter's mapped sign when the filter's utgangssystem allows the row's sign in
                ' that column, and a dash otherwise, so a disallowed column always breaks a run.
                For z = 1 To spelobjekt 'Z-loop kolumn- kontroll varje rad per kolumngrupp
                    ' Kontrollera tecken i rad x kolumngrupp z 
                    If Mid(filtreradenkelrad_usystem(y), z, 1) = "1" And utgangssystem(aktivt_tvingatfilter(140, x), z, 1) = True Then
                        ' Mid is 1-based, so column z is character z of the row string. The sign
                        ' index (1, 2 or 3) selects both the utgangssystem flag and the
                        ' e_tecken_utgangsram_serie_FAT entry.
                        tecken = tecken & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(140, x), 1, z)
                    End If
                    If Mid(filtreradenkelrad_usystem(y), z, 1) = "2" And utgangssystem(aktivt_tvingatfilter(140, x), z, 2) = True Then
                        tecken = tecken & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(140, x), 2, z)
                    End If
                    If Mid(filtreradenkelrad_usystem(y), z, 1) = "3" And utgangssystem(aktivt_tvingatfilter(140, x), z, 3) = True Then
                        tecken = tecken & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(140, x), 3, z)
                    End If
                    ' These False branches mirror the three True branches above. For a row sign of
                    ' 1, 2 or 3, exactly one branch appends, which keeps tecken aligned with the
                    ' columns.
                    If Mid(filtreradenkelrad_usystem(y), z, 1) = "1" And utgangssystem(aktivt_tvingatfilter(140, x), z, 1) = False Then
                        tecken = tecken & "-"
                    End If
                    If Mid(filtreradenkelrad_usystem(y), z, 1) = "2" And utgangssystem(aktivt_tvingatfilter(140, x), z, 2) = False Then
                        tecken = tecken & "-"
                    End If
                    If Mid(filtreradenkelrad_usystem(y), z, 1) = "3" And utgangssystem(aktivt_tvingatfilter(140, x), z, 3) = False Then
                        tecken = tecken & "-"
                    End If
                Next z
                ' These are three copies of the same mapped string, one for each sign. The StrRep
                ' calls below turn them into one-sign views: x1 for ones, y1 for twos and z1 for
                ' threes, with every other character a dash.
                x1 = x1 & tecken
                y1 = y1 & tecken
                z1 = z1 & tecken
                'ändra 2 och 3 till "-"
                StrRep("2", "-", x1)
                StrRep("3", "-", x1)
                StrRep("1", "-", y1)
                StrRep("3", "-", y1)
                StrRep("1", "-", z1)
                StrRep("2", "-", z1)
                ' The closing dash bounds a run that ends in the last column, so every run sits
                ' between two dashes.
                x1 = x1 & "-"
                y1 = y1 & "-"
                z1 = z1 & "-"
                ' Counts runs of exactly five, because "-11111-" cannot match inside a longer run
                ' where a sixth sign stands in place of the dash. Example: tecken "11111-222"
                ' gives x1 "-11111-----" with one match, and y1 "-------222-" with none, so the
                ' total is 1.
                antaldubbletter_rad = CByte(antaldubbletter_rad + (StrCount(x1, "-11111-") + StrCount(y1, "-22222-") + StrCount(z1, "-33333-")))

                ' The filter's own table decides which run counts pass, and the row is kept only
                ' when it returns True.
                If e_tecken_ratt_utgangsram_serie_femlingar_FAT(aktivt_tvingatfilter(140, x), antaldubbletter_rad) = True Then 'TECKEN KONTROLLERA serie FAT-tabell
                    antalet_kombinationer_korrekta = antalet_kombinationer_korrekta + 1
                    ' Compacts the kept rows to the front of the same array. The kept count never
                    ' exceeds y, so a write never lands on a row that has not yet been read.
                    filtreradenkelrad_usystem(antalet_kombinationer_korrekta) = filtreradenkelrad_usystem(y)
                End If
            Next y
            ' Progress counts filters, not rows: each filter applied in any of the four methods is
            ' one step toward totalt_antal_utgangsfilter.
            testade_utgangsrader += 1

            ' The percentage is truncated to two decimals. Example: 3 of 7 filters gives 10000*3/7
            ' = 4285.7, Int makes it 4285, and dividing by 100 shows 42.85.
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"

            ' antalfilter is the grid row index shared by all four methods, so each filter appends
            ' exactly one result row at index antalfilter - 1.
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            ' The columns are: filter kind, filter number, rows kept, percent kept of the rows
            ' that entered this filter, rows removed, percent removed, and percent kept of
            ' antalet_kombinationer_grundram_fast.
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie femlingar FAT-tabell "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(140, x)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antalet_kombinationer_korrekta
            ' Divides by the pre-filter row count, so antalet_kombinationer_utgangsram may only be
            ' replaced after these cells are written. Example: 800 of 1000 kept gives 80 here, and
            ' cells 4 and 5 then get 200 and 20.
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = If(antalet_kombinationer_utgangsram = 0, 0, Int(10000 * antalet_kombinationer_korrekta / antalet_kombinationer_utgangsram) / 100)
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antalet_kombinationer_korrekta
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = If(antalet_kombinationer_utgangsram = 0, 0, Int(10000 * (antalet_kombinationer_utgangsram - antalet_kombinationer_korrekta) / antalet_kombinationer_utgangsram) / 100)

            ' This is measured against the fixed base count rather than this filter's input, so it
            ' shows the share still left after every filter applied so far.
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antalet_kombinationer_korrekta / antalet_kombinationer_grundram_fast)) / 100 'ÄNDRAR CELLERNA Procent
            ' Chains the filters: the next pass, in this method or the next one, scans only the
            ' rows this filter kept.
            antalet_kombinationer_utgangsram = antalet_kombinationer_korrekta 'återställer antalet nuvarande kombinationer
            ' Lets the form repaint the label and the grid between filters during this long
            ' synchronous loop.
            My.Application.DoEvents()
        Next x
    End Sub

    ''' <summary>
    ''' Follows the same steps as the five-run method, but reads filter slot 139, counts runs of
    ''' exactly four equal signs and judges them with e_tecken_ratt_utgangsram_serie_fyrlingar_FAT.
    ''' </summary>
    Sub Kontrollera_fyrlingar_serie_tabell_fat()
        Dim x, y, z, antalet_kombinationer_korrekta, rader_korrekta, kollrad, kollkolumn, j2, k, xy As Single
        Dim x1, y1, z1, tecken, xyz As String
        Dim antaldubbletter_rad, antaltrippel_rad, antaldubbletter_kolumn As Byte
        ' antal_tvingat(139) sets the number of filters, so zero leaves the rows and grid
        ' unchanged.
        For x = 1 To antal_tvingat(139) 'X-loop

            antalet_kombinationer_korrekta = 0
            ' Scans only the rows left by the filters run before it, including those from the
            ' five-run method if it ran first.
            For y = 1 To antalet_kombinationer_utgangsram 'Y-loop rad - rad med korrekt antal spelobjekt i varje rad

                x1 = "-"
                y1 = "-"
                z1 = "-"
                tecken = ""
                antaldubbletter_rad = 0

                ' A column whose sign the filter disallows becomes a dash, so it splits what would
                ' otherwise be one run.
                For z = 1 To spelobjekt 'Z-loop kolumn- kontroll varje rad per kolumngrupp
                    ' Kontrollera tecken i rad x kolumngrupp z 
                    If Mid(filtreradenkelrad_usystem(y), z, 1) = "1" And utgangssystem(aktivt_tvingatfilter(139, x), z, 1) = True Then
                        tecken = tecken & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(139, x), 1, z)
                    End If
                    If Mid(filtreradenkelrad_usystem(y), z, 1) = "2" And utgangssystem(aktivt_tvingatfilter(139, x), z, 2) = True Then
                        tecken = tecken & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(139, x), 2, z)
                    End If
                    If Mid(filtreradenkelrad_usystem(y), z, 1) = "3" And utgangssystem(aktivt_tvingatfilter(139, x), z, 3) = True Then
                        tecken = tecken & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(139, x), 3, z)
                    End If
                    If Mid(filtreradenkelrad_usystem(y), z, 1) = "1" And utgangssystem(aktivt_tvingatfilter(139, x), z, 1) = False Then
                        tecken = tecken & "-"
                    End If
                    If Mid(filtreradenkelrad_usystem(y), z, 1) = "2" And utgangssystem(aktivt_tvingatfilter(139, x), z, 2) = False Then
                        tecken = tecken & "-"
                    End If
                    If Mid(filtreradenkelrad_usystem(y), z, 1) = "3" And utgangssystem(aktivt_tvingatfilter(139, x), z, 3) = False Then
                        tecken = tecken & "-"
                    End If
                Next z
                ' Each copy becomes a view of one sign only, so a run of one sign is ended by any
                ' other sign as well as by a disallowed column.
                x1 = x1 & tecken
                y1 = y1 & tecken
                z1 = z1 & tecken
                'ändra 2 och 3 till "-"
                StrRep("2", "-", x1)
                StrRep("3", "-", x1)
                StrRep("1", "-", y1)
                StrRep("3", "-", y1)
                StrRep("1", "-", z1)
                StrRep("2", "-", z1)
                x1 = x1 & "-"
                y1 = y1 & "-"
                z1 = z1 & "-"
                ' Example: tecken "22221111" gives x1 "-----1111-" and y1 "-2222-----", one match
                ' each, so the total is 2. Adjacent runs of different signs are both counted.
                antaldubbletter_rad = CByte(antaldubbletter_rad + (StrCount(x1, "-1111-") + StrCount(y1, "-2222-") + StrCount(z1, "-3333-")))

                ' The row is kept only when the filter's four-run table accepts this count.
                If e_tecken_ratt_utgangsram_serie_fyrlingar_FAT(aktivt_tvingatfilter(139, x), antaldubbletter_rad) = True Then 'TECKEN KONTROLLERA serie FAT-tabell
                    antalet_kombinationer_korrekta = antalet_kombinationer_korrekta + 1
                    ' Writes to a position never past y, so the compaction cannot overwrite a row
                    ' still to be read.
                    filtreradenkelrad_usystem(antalet_kombinationer_korrekta) = filtreradenkelrad_usystem(y)
                End If
            Next y
            ' This advances the same progress counter as the other three methods.
            testade_utgangsrader += 1

            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"

            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie fyrlingar FAT-tabell "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(139, x)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antalet_kombinationer_korrekta
            ' Uses the row count from before this filter, because it is overwritten only after the
            ' cells are filled.
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = If(antalet_kombinationer_utgangsram = 0, 0, Int(10000 * antalet_kombinationer_korrekta / antalet_kombinationer_utgangsram) / 100)
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antalet_kombinationer_korrekta
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = If(antalet_kombinationer_utgangsram = 0, 0, Int(10000 * (antalet_kombinationer_utgangsram - antalet_kombinationer_korrekta) / antalet_kombinationer_utgangsram) / 100)

            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antalet_kombinationer_korrekta / antalet_kombinationer_grundram_fast)) / 100 'ÄNDRAR CELLERNA Procent
            ' The kept count becomes the input size for the next filter.
            antalet_kombinationer_utgangsram = antalet_kombinationer_korrekta 'återställer antalet nuvarande kombinationer
            My.Application.DoEvents()
        Next x
    End Sub

    ''' <summary>
    ''' Follows the same steps, but reads filter slot 138, counts runs of exactly three and judges
    ''' them with e_tecken_ratt_utgangsram_serie_tripplar_FAT.
    ''' </summary>
    Sub Kontrollera_tripplar_serie_tabell_fat()
        Dim x, y, z, antalet_kombinationer_korrekta, rader_korrekta, kollrad, kollkolumn, j2, k, xy As Single
        Dim x1, y1, z1, tecken, xyz As String
        Dim antaldubbletter_rad, antaltrippel_rad, antaldubbletter_kolumn As Byte
        ' antal_tvingat(138) sets how many filters in this slot are applied, in order.
        For x = 1 To antal_tvingat(138) 'X-loop

            antalet_kombinationer_korrekta = 0
            ' The row list here has already been narrowed by every filter run before this method.
            For y = 1 To antalet_kombinationer_utgangsram 'Y-loop rad - rad med korrekt antal spelobjekt i varje rad

                x1 = "-"
                y1 = "-"
                z1 = "-"
                tecken = ""
                antaldubbletter_rad = 0

                ' One character is produced for each column with sign 1, 2 or 3, so column
                ' positions in tecken match the row.
                For z = 1 To spelobjekt 'Z-loop kolumn- kontroll varje rad per kolumngrupp
                    ' Kontrollera tecken i rad x kolumngrupp z 
                    If Mid(filtreradenkelrad_usystem(y), z, 1) = "1" And utgangssystem(aktivt_tvingatfilter(138, x), z, 1) = True Then
                        tecken = tecken & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(138, x), 1, z)
                    End If
                    If Mid(filtreradenkelrad_usystem(y), z, 1) = "2" And utgangssystem(aktivt_tvingatfilter(138, x), z, 2) = True Then
                        tecken = tecken & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(138, x), 2, z)
                    End If
                    If Mid(filtreradenkelrad_usystem(y), z, 1) = "3" And utgangssystem(aktivt_tvingatfilter(138, x), z, 3) = True Then
                        tecken = tecken & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(138, x), 3, z)
                    End If
                    If Mid(filtreradenkelrad_usystem(y), z, 1) = "1" And utgangssystem(aktivt_tvingatfilter(138, x), z, 1) = False Then
                        tecken = tecken & "-"
                    End If
                    If Mid(filtreradenkelrad_usystem(y), z, 1) = "2" And utgangssystem(aktivt_tvingatfilter(138, x), z, 2) = False Then
                        tecken = tecken & "-"
                    End If
                    If Mid(filtreradenkelrad_usystem(y), z, 1) = "3" And utgangssystem(aktivt_tvingatfilter(138, x), z, 3) = False Then
                        tecken = tecken & "-"
                    End If
                Next z
                ' Three one-sign views are built again here, because each method counts runs
                ' separately for ones, twos and threes.
                x1 = x1 & tecken
                y1 = y1 & tecken
                z1 = z1 & tecken
                'ändra 2 och 3 till "-"
                StrRep("2", "-", x1)
                StrRep("3", "-", x1)
                StrRep("1", "-", y1)
                StrRep("3", "-", y1)
                StrRep("1", "-", z1)
                StrRep("2", "-", z1)
                x1 = x1 & "-"
                y1 = y1 & "-"
                z1 = z1 & "-"
                ' Example: tecken "1111" gives x1 "-1111-", which has no "-111-", so the count is
                ' 0. A run of four is not counted as a triple.
                antaldubbletter_rad = CByte(antaldubbletter_rad + (StrCount(x1, "-111-") + StrCount(y1, "-222-") + StrCount(z1, "-333-")))

                ' The row is kept only when the three-run table accepts the count.
                If e_tecken_ratt_utgangsram_serie_tripplar_FAT(aktivt_tvingatfilter(138, x), antaldubbletter_rad) = True Then 'TECKEN KONTROLLERA serie FAT-tabell
                    antalet_kombinationer_korrekta = antalet_kombinationer_korrekta + 1
                    ' Same in-place compaction: kept rows move to the front in their original
                    ' order.
                    filtreradenkelrad_usystem(antalet_kombinationer_korrekta) = filtreradenkelrad_usystem(y)
                End If
            Next y
            ' One progress step is taken per filter, not per row.
            testade_utgangsrader += 1

            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"

            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie tripplar FAT-tabell "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(138, x)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antalet_kombinationer_korrekta
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = If(antalet_kombinationer_utgangsram = 0, 0, Int(10000 * antalet_kombinationer_korrekta / antalet_kombinationer_utgangsram) / 100)
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antalet_kombinationer_korrekta
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = If(antalet_kombinationer_utgangsram = 0, 0, Int(10000 * (antalet_kombinationer_utgangsram - antalet_kombinationer_korrekta) / antalet_kombinationer_utgangsram) / 100)

            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antalet_kombinationer_korrekta / antalet_kombinationer_grundram_fast)) / 100 'ÄNDRAR CELLERNA Procent
            ' Later filters see only the rows kept here.
            antalet_kombinationer_utgangsram = antalet_kombinationer_korrekta 'återställer antalet nuvarande kombinationer
            My.Application.DoEvents()
        Next x
    End Sub

    ''' <summary>
    ''' Follows the same steps, but reads filter slot 137, counts runs of exactly two and judges
    ''' them with e_tecken_ratt_utgangsram_serie_dubbletter_FAT.
    ''' </summary>
    Sub Kontrollera_dubbletter_serie_tabell_fat()
        Dim x, y, z, antalet_kombinationer_korrekta, rader_korrekta, kollrad, kollkolumn, j2, k, xy As Single
        Dim x1, y1, z1, tecken, xyz As String
        Dim antaldubbletter_rad, antaltrippel_rad, antaldubbletter_kolumn As Byte
        ' antal_tvingat(137) sets the number of filters, so zero runs none.
        For x = 1 To antal_tvingat(137) 'X-loop

            antalet_kombinationer_korrekta = 0
            ' Scans the live rows left by every earlier filter.
            For y = 1 To antalet_kombinationer_utgangsram 'Y-loop rad - rad med korrekt antal spelobjekt i varje rad

                x1 = "-"
                y1 = "-"
                z1 = "-"
                tecken = ""
                antaldubbletter_rad = 0

                ' A disallowed sign becomes a dash, so it separates pairs.
                For z = 1 To spelobjekt 'Z-loop kolumn- kontroll varje rad per kolumngrupp
                    ' Kontrollera tecken i rad x kolumngrupp z 
                    If Mid(filtreradenkelrad_usystem(y), z, 1) = "1" And utgangssystem(aktivt_tvingatfilter(137, x), z, 1) = True Then
                        tecken = tecken & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(137, x), 1, z)
                    End If
                    If Mid(filtreradenkelrad_usystem(y), z, 1) = "2" And utgangssystem(aktivt_tvingatfilter(137, x), z, 2) = True Then
                        tecken = tecken & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(137, x), 2, z)
                    End If
                    If Mid(filtreradenkelrad_usystem(y), z, 1) = "3" And utgangssystem(aktivt_tvingatfilter(137, x), z, 3) = True Then
                        tecken = tecken & e_tecken_utgangsram_serie_FAT(aktivt_tvingatfilter(137, x), 3, z)
                    End If
                    If Mid(filtreradenkelrad_usystem(y), z, 1) = "1" And utgangssystem(aktivt_tvingatfilter(137, x), z, 1) = False Then
                        tecken = tecken & "-"
                    End If
                    If Mid(filtreradenkelrad_usystem(y), z, 1) = "2" And utgangssystem(aktivt_tvingatfilter(137, x), z, 2) = False Then
                        tecken = tecken & "-"
                    End If
                    If Mid(filtreradenkelrad_usystem(y), z, 1) = "3" And utgangssystem(aktivt_tvingatfilter(137, x), z, 3) = False Then
                        tecken = tecken & "-"
                    End If
                Next z
                x1 = x1 & tecken
                y1 = y1 & tecken
                z1 = z1 & tecken
                'ändra 2 och 3 till "-"
                StrRep("2", "-", x1)
                StrRep("3", "-", x1)
                StrRep("1", "-", y1)
                StrRep("3", "-", y1)
                StrRep("1", "-", z1)
                StrRep("2", "-", z1)
                x1 = x1 & "-"
                y1 = y1 & "-"
                z1 = z1 & "-"
                ' Example: tecken "11-1", where the third column is disallowed, gives x1 "-11-1-".
                ' That holds one "-11-", while the lone 1 is not counted, so the total is 1.
                antaldubbletter_rad = CByte(antaldubbletter_rad + (StrCount(x1, "-11-") + StrCount(y1, "-22-") + StrCount(z1, "-33-")))

                ' The row is kept only when the pair table accepts the count.
                If e_tecken_ratt_utgangsram_serie_dubbletter_FAT(aktivt_tvingatfilter(137, x), antaldubbletter_rad) = True Then 'TECKEN KONTROLLERA serie FAT-tabell
                    antalet_kombinationer_korrekta = antalet_kombinationer_korrekta + 1
                    ' The kept row is copied to the next front position, which is never past y.
                    filtreradenkelrad_usystem(antalet_kombinationer_korrekta) = filtreradenkelrad_usystem(y)
                End If
            Next y
            ' This advances the progress counter shared by all four methods.
            testade_utgangsrader += 1

            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"

            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Serie dubbletter FAT-tabell "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(137, x)
            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = antalet_kombinationer_korrekta
            ' The divisor is still the row count that entered this filter.
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = If(antalet_kombinationer_utgangsram = 0, 0, Int(10000 * antalet_kombinationer_korrekta / antalet_kombinationer_utgangsram) / 100)
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antalet_kombinationer_korrekta
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = If(antalet_kombinationer_utgangsram = 0, 0, Int(10000 * (antalet_kombinationer_utgangsram - antalet_kombinationer_korrekta) / antalet_kombinationer_utgangsram) / 100)

            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (antalet_kombinationer_korrekta / antalet_kombinationer_grundram_fast)) / 100 'ÄNDRAR CELLERNA Procent
            ' Sets the row count for whatever filter runs next.
            antalet_kombinationer_utgangsram = antalet_kombinationer_korrekta 'återställer antalet nuvarande kombinationer
            ' Repaints the progress label and grid after each filter.
            My.Application.DoEvents()
        Next x
    End Sub


End Class
