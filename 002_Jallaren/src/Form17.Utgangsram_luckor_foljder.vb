Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs each forced filter of group 33 in turn. For every candidate row it measures the longest
    ''' run of consecutive positions whose sign is 1 or 2, is marked in the filter's system and is
    ''' allowed by grundram. A row is kept when antallucka_utgangssystem_tvaor marks that length as
    ''' allowed.
    ''' </summary>
    Sub Kontrollera_antal_luckortvaor_aktiva()
        Dim A As Single
        Dim B, C, O, Z As Byte
        Dim DC As Single = 0
        ' The filters chain. Each one only scans the rows that survived the previous one, because
        ' the row count is replaced by DC at the end of each pass.
        For I = 1 To antal_tvingat(33)
            DC = 0
            ' Survivors are copied down to the front of filtreradenkelrad_usystem. DC never
            ' exceeds A, so a write never overwrites a row that has not been read yet.
            For A = 1 To antalet_kombinationer_utgangsram
                B = 0
                C = 0
                ' B is the current run and C is the longest run so far. Both are Byte, so they can
                ' count up to 255 positions. Mid is 1-based, one character per position.
                For S = 1 To spelobjekt
                    O = 0
                    Z = 0
                    ' A sign of 3 never starts or extends a run here, so it always resets B.
                    If Mid(filtreradenkelrad_usystem(A), S, 1) <> "3" Then
                        If Mid(filtreradenkelrad_usystem(A), S, 1) = "1" And utgangssystem(aktivt_tvingatfilter(33, I), S, 1) And grundram(S, 1) Then O = 1
                        If Mid(filtreradenkelrad_usystem(A), S, 1) = "2" And utgangssystem(aktivt_tvingatfilter(33, I), S, 2) And grundram(S, 2) Then O = 1
                    End If
                    ' Z marks a position where the filter has no sign selected at all. Such a
                    ' position breaks the run.
                    If utgangssystem(aktivt_tvingatfilter(33, I), S, 1) = False And utgangssystem(aktivt_tvingatfilter(33, I), S, 2) = False And utgangssystem(aktivt_tvingatfilter(33, I), S, 3) = False Then Z = 1
                    If O = 1 And Z = 0 Then
                        B = B + 1
                        If B > C Then C = B
                    Else
                        B = 0
                    End If
                Next S
                ' The check after the loop covers a run that reaches the last position. Example
                ' with 5 positions, row "12113", all 1 and 2 marks set: positions 1 to 4 give B=4,
                ' position 5 resets B, so C=4.
                If B > C Then C = B
                ' The table is indexed by filter number and run length, so it must have an entry
                ' for every length from 0 to spelobjekt.
                If antallucka_utgangssystem_tvaor(aktivt_tvingatfilter(33, I), C) Then
                    DC = DC + 1
                    filtreradenkelrad_usystem(DC) = filtreradenkelrad_usystem(A)
                End If

            Next A
            ' The progress is shown to two decimals by truncation. Example: 3 of 7 filters gives
            ' Int(4285.7)/100 = 42.85 %.
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            ' Writing to index antalfilter - 1 only reaches the row just added while antalfilter
            ' stays equal to the number of rows already in DataGridView2.
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Lucka tvåor "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(33, I)

            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = DC
            ' Percentages are truncated to two decimals. Example: 50 kept of 200 gives 25, removed
            ' 150 gives 75. These use the row count from before this filter, so they must be
            ' computed before it is overwritten below.
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * DC / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - DC
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - DC) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (DC / antalet_kombinationer_grundram_fast)) / 100
            ' From here on, the survivors become the input for the next filter in this group and
            ' for any later filter routine.
            antalet_kombinationer_utgangsram = DC
            ' Lets the label and grid repaint between filters during a long run.
            My.Application.DoEvents()
        Next I

    End Sub

    ''' <summary>
    ''' The same run test as the twos routine, for group 32. Here the run counts positions whose
    ''' sign is 1 or 3, marked in the filter and allowed by grundram. A sign of 2 breaks the run.
    ''' The result is checked against antallucka_utgangssystem_kryss.
    ''' </summary>
    Sub Kontrollera_antal_luckorkryss_aktiva()
        Dim A As Single
        Dim B, C, O, Z As Byte
        Dim DC As Single = 0
        For I = 1 To antal_tvingat(32)
            DC = 0
            For A = 1 To antalet_kombinationer_utgangsram
                B = 0
                C = 0
                For S = 1 To spelobjekt
                    O = 0
                    Z = 0
                    ' A 2 at this position leaves O at 0, so the run restarts.
                    If Mid(filtreradenkelrad_usystem(A), S, 1) <> "2" Then
                        If Mid(filtreradenkelrad_usystem(A), S, 1) = "1" And utgangssystem(aktivt_tvingatfilter(32, I), S, 1) And grundram(S, 1) Then O = 1
                        If Mid(filtreradenkelrad_usystem(A), S, 1) = "3" And utgangssystem(aktivt_tvingatfilter(32, I), S, 3) And grundram(S, 3) Then O = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(32, I), S, 1) = False And utgangssystem(aktivt_tvingatfilter(32, I), S, 2) = False And utgangssystem(aktivt_tvingatfilter(32, I), S, 3) = False Then Z = 1
                    If O = 1 And Z = 0 Then
                        B = B + 1
                        If B > C Then C = B
                    Else
                        B = 0
                    End If
                Next S
                ' Catches a longest run that ends on the final position.
                If B > C Then C = B
                If antallucka_utgangssystem_kryss(aktivt_tvingatfilter(32, I), C) Then
                    DC = DC + 1
                    filtreradenkelrad_usystem(DC) = filtreradenkelrad_usystem(A)
                End If

            Next A
            ' Every processed filter adds one step to the shared progress counter, whichever
            ' routine runs it.
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Lucka kryss "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(32, I)

            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = DC
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * DC / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - DC
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - DC) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (DC / antalet_kombinationer_grundram_fast)) / 100
            antalet_kombinationer_utgangsram = DC
            My.Application.DoEvents()
        Next I

    End Sub

    ''' <summary>
    ''' Group 31 version of the run test. The run counts positions whose sign is 2 or 3 and is
    ''' marked in the filter's system, and is checked against antallucka_utgangssystem_ettor. As in
    ''' the twos and crosses routines, the sign must also be allowed by grundram.
    ''' </summary>
    Sub Kontrollera_antal_luckorettor_aktiva()
        Dim A As Single
        Dim B, C, O, Z As Byte
        Dim DC As Single = 0
        For I = 1 To antal_tvingat(31)
            DC = 0
            For A = 1 To antalet_kombinationer_utgangsram
                B = 0
                C = 0
                For S = 1 To spelobjekt
                    O = 0
                    Z = 0
                    If Mid(filtreradenkelrad_usystem(A), S, 1) <> "1" Then
                        ' The filter's marks and grundram decide O here, so a sign excluded by
                        ' grundram breaks the run.
                        If Mid(filtreradenkelrad_usystem(A), S, 1) = "2" And utgangssystem(aktivt_tvingatfilter(31, I), S, 2) And grundram(S, 2) Then O = 1
                        If Mid(filtreradenkelrad_usystem(A), S, 1) = "3" And utgangssystem(aktivt_tvingatfilter(31, I), S, 3) And grundram(S, 3) Then O = 1
                    End If
                    If utgangssystem(aktivt_tvingatfilter(31, I), S, 1) = False And utgangssystem(aktivt_tvingatfilter(31, I), S, 2) = False And utgangssystem(aktivt_tvingatfilter(31, I), S, 3) = False Then Z = 1
                    If O = 1 And Z = 0 Then
                        B = B + 1
                        If B > C Then C = B
                    Else
                        B = 0
                    End If
                Next S
                If B > C Then C = B
                ' The kept row is compacted in place exactly as in the other routines, so DC is
                ' also the new row count.
                If antallucka_utgangssystem_ettor(aktivt_tvingatfilter(31, I), C) Then
                    DC = DC + 1
                    filtreradenkelrad_usystem(DC) = filtreradenkelrad_usystem(A)
                End If

            Next A
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Lucka ettor "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(31, I)

            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = DC
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * DC / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - DC
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - DC) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (DC / antalet_kombinationer_grundram_fast)) / 100
            ' The next filter in group 31 then works on DC rows only.
            antalet_kombinationer_utgangsram = DC
            My.Application.DoEvents()
        Next I

    End Sub

    ''' <summary>
    ''' Group 3 measures the opposite of a hit. The run grows at positions where the filter has at
    ''' least one sign marked but the row's sign is not one of them. The longest such run is tested
    ''' against antallucka_utgangssystem.
    ''' </summary>
    Sub Kontrollera_antal_luckor_aktiva()
        Dim A As Single
        Dim B, C, O, Z As Byte
        Dim DC As Single = 0
        For I = 1 To antal_tvingat(3)
            DC = 0
            For A = 1 To antalet_kombinationer_utgangsram
                B = 0
                C = 0
                For S = 1 To spelobjekt
                    O = 0
                    Z = 0
                    ' Exactly one of these three lines can match, since the row has one sign per
                    ' position, so O is 1 when that sign is unmarked.
                    If Mid(filtreradenkelrad_usystem(A), S, 1) = "1" And utgangssystem(aktivt_tvingatfilter(3, I), S, 1) = False Then O = 1
                    If Mid(filtreradenkelrad_usystem(A), S, 1) = "2" And utgangssystem(aktivt_tvingatfilter(3, I), S, 2) = False Then O = 1
                    If Mid(filtreradenkelrad_usystem(A), S, 1) = "3" And utgangssystem(aktivt_tvingatfilter(3, I), S, 3) = False Then O = 1
                    If utgangssystem(aktivt_tvingatfilter(3, I), S, 1) = False And utgangssystem(aktivt_tvingatfilter(3, I), S, 2) = False And utgangssystem(aktivt_tvingatfilter(3, I), S, 3) = False Then Z = 1

                    ' A position with no marks at all resets the run even though O is 1 there,
                    ' because every sign is unmarked.
                    If O = 0 Or Z = 1 Then
                        B = 0
                    Else
                        B = B + 1
                        If B > C Then C = B
                    End If
                Next S
                ' Example: marks exist at all 4 positions, and the row misses at positions 2 and 3
                ' only. Then C = 2.
                If B > C Then C = B
                If antallucka_utgangssystem(aktivt_tvingatfilter(3, I), C) Then
                    DC = DC + 1
                    filtreradenkelrad_usystem(DC) = filtreradenkelrad_usystem(A)
                End If

            Next A
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Lucka "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(3, I)

            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = DC
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * DC / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - DC
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - DC) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (DC / antalet_kombinationer_grundram_fast)) / 100
            ' Survivors of this group feed whatever filter is applied next.
            antalet_kombinationer_utgangsram = DC
            My.Application.DoEvents()
        Next I

    End Sub

    ''' <summary>
    ''' Group 2 takes the longest run of consecutive positions where the row's sign is marked both
    ''' in the filter's system and in grundram. A row is kept when antalfoljder_utgangssystem allows
    ''' that length.
    ''' </summary>
    Sub Kontrollera_antal_foljder_aktiva()
        Dim A As Single
        Dim B, C, O As Byte
        Dim DC As Single = 0
        For I = 1 To antal_tvingat(2)
            DC = 0
            For A = 1 To antalet_kombinationer_utgangsram
                B = 0
                C = 0
                For S = 1 To spelobjekt
                    O = 0
                    ' Unlike the gap routines, there is no separate check for unmarked positions.
                    ' A position with no marks simply leaves O at 0 and ends the run.
                    If utgangssystem(aktivt_tvingatfilter(2, I), S, 1) And Mid(filtreradenkelrad_usystem(A), S, 1) = "1" And grundram(S, 1) = True Then O = 1
                    If utgangssystem(aktivt_tvingatfilter(2, I), S, 2) And Mid(filtreradenkelrad_usystem(A), S, 1) = "2" And grundram(S, 2) = True Then O = 1
                    If utgangssystem(aktivt_tvingatfilter(2, I), S, 3) And Mid(filtreradenkelrad_usystem(A), S, 1) = "3" And grundram(S, 3) = True Then O = 1
                    If O = 1 Then
                        B = B + 1
                        If B > C Then C = B
                    Else
                        B = 0
                    End If
                    If B > C Then C = B
                Next S
                ' Example: hits at positions 1, 2, 4, 5 and 6 of 6 give runs of 2 and 3, so C = 3.
                If B > C Then C = B

                ' The lookup needs an entry for each run length from 0 to spelobjekt for this
                ' filter.
                If antalfoljder_utgangssystem(aktivt_tvingatfilter(2, I), C) Then
                    DC = DC + 1
                    filtreradenkelrad_usystem(DC) = filtreradenkelrad_usystem(A)
                End If

            Next A
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-Följder "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(2, I)

            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = DC
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * DC / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - DC
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - DC) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (DC / antalet_kombinationer_grundram_fast)) / 100
            ' The shrunken count limits the next filter's loop over A.
            antalet_kombinationer_utgangsram = DC
            My.Application.DoEvents()
        Next I

    End Sub

    ''' <summary>
    ''' Group 1 counts hits instead of runs. B is the number of positions where the row's sign is
    ''' marked in the filter and in grundram, and antalutips_utgangssystem decides whether that
    ''' total is allowed.
    ''' </summary>
    Sub Kontrollera_antalutgangsfilter_aktiva()
        Dim A As Single
        Dim B As Byte

        Dim DC As Single = 0
        For I = 1 To antal_tvingat(1)
            DC = 0
            For A = 1 To antalet_kombinationer_utgangsram
                B = 0
                For S = 1 To spelobjekt
                    ' At most one of these three lines adds to B per position, so B ranges from 0
                    ' to spelobjekt. Example: 13 positions with 9 hits gives B = 9.
                    If utgangssystem(aktivt_tvingatfilter(1, I), S, 1) And Mid(filtreradenkelrad_usystem(A), S, 1) = "1" And grundram(S, 1) = True Then B = B + 1
                    If utgangssystem(aktivt_tvingatfilter(1, I), S, 2) And Mid(filtreradenkelrad_usystem(A), S, 1) = "2" And grundram(S, 2) = True Then B = B + 1
                    If utgangssystem(aktivt_tvingatfilter(1, I), S, 3) And Mid(filtreradenkelrad_usystem(A), S, 1) = "3" And grundram(S, 3) = True Then B = B + 1
                Next S

                ' Survivors are compacted in place, so afterwards rows 1 to DC hold exactly the
                ' kept rows in their original order.
                If antalutips_utgangssystem(aktivt_tvingatfilter(1, I), B) Then
                    DC = DC + 1
                    filtreradenkelrad_usystem(DC) = filtreradenkelrad_usystem(A)
                End If

            Next A
            DataGridView2.Rows.Add()
            antalfilter = antalfilter + 1
            DataGridView2.Rows(antalfilter - 1).Cells(0).Value = "U-tecken "
            DataGridView2.Rows(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(1, I)

            DataGridView2.Rows(antalfilter - 1).Cells(2).Value = DC
            ' Computed from the pre-filter count, which must still hold its old value at this
            ' point.
            DataGridView2.Rows(antalfilter - 1).Cells(3).Value = Int(10000 * DC / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - DC
            DataGridView2.Rows(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - DC) / antalet_kombinationer_utgangsram) / 100
            DataGridView2.Rows(antalfilter - 1).Cells(6).Value = Int(10000 * (DC / antalet_kombinationer_grundram_fast)) / 100
            ' Unlike the other routines, the progress counter and label are updated after DoEvents
            ' here, so the repaint shows the previous percentage until the next one.
            antalet_kombinationer_utgangsram = DC
            My.Application.DoEvents()
            testade_utgangsrader = testade_utgangsrader + 1
            Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
        Next I

    End Sub


End Class
