Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps a row only if antal_tkn2_grundram is True at the number of distinct adjacent sign
    ''' pairs in that row. Survivors are compacted back into the front of filtreradenkelrad, and
    ''' antalet_kombinationer_grundram is cut to their count, so the next filter scans only what
    ''' this one kept.
    ''' </summary>
    Public Sub Filtrera_tkn2_grundram()

        Dim vektor_tkn2 As Single
        Dim kolumn, rad As Byte

        ' Starts at 0. It counts survivors and is also the write index for the in-place
        ' compaction.
        Dim nytt_antal_kombinationer_vektor_tkn2 As Single

        ' dubblett holds the number of distinct ordered pairs found in the current row.
        Dim dubblett As Byte
        ' taken(r, k) records that sign r was followed by sign k. Its indices run 0 to 3, so only
        ' the digits 1 to 3 map onto it.
        Dim taken(3, 3) As Boolean

        ' The loop bound is read once, before the loop, so shrinking the count at the end does not
        ' affect this pass.
        For vektor_tkn2 = 1 To antalet_kombinationer_grundram
            dubblett = 0
            ' ReDim clears every flag, so pairs seen in the previous row do not stop this row's
            ' pairs from being counted.
            ReDim taken(3, 3)
            ' Pairs are taken at positions teckenplats and teckenplats+1, so a row of spelobjekt
            ' signs yields spelobjekt-1 pairs.
            For teckenplats = 1 To spelobjekt - 1
                ' Val gives 0 for a character that is not a digit, and the test below then skips
                ' that pair.
                rad = Val(Mid(filtreradenkelrad(vektor_tkn2), teckenplats, 1))
                kolumn = Val(Mid(filtreradenkelrad(vektor_tkn2), teckenplats + 1, 1))
                ' DoEvents runs once per pair, keeping the form responsive through long loops
                ' while other events can run mid-filter.
                My.Application.DoEvents()
                If rad > 0 And kolumn > 0 Then
                    ' Each distinct pair counts once. For "1121" the pairs are 11, 12 and 21, so
                    ' dubblett is 3; "1111" repeats 11 three times and gives 1.
                    If taken(rad, kolumn) = False Then
                        taken(rad, kolumn) = True
                        dubblett = dubblett + 1
                    End If
                End If
            Next
            ' dubblett indexes the table of allowed counts directly; a True entry lets rows with
            ' exactly that many distinct pairs through.
            If antal_tkn2_grundram(dubblett) = True Then
                nytt_antal_kombinationer_vektor_tkn2 = nytt_antal_kombinationer_vektor_tkn2 + 1
                ' The write index never passes the read index, so the slot being overwritten has
                ' already been read. Slots past the new count keep their old rows.
                filtreradenkelrad(nytt_antal_kombinationer_vektor_tkn2) = filtreradenkelrad(vektor_tkn2)
            End If
        Next


        ' Cell 1 shows the kept count and cell 3 the removed count. Both use the count from before
        ' this filter, which is why antalet_kombinationer_grundram is overwritten only after all
        ' the cells are filled.
        DataGridView1.Rows(36).Cells(1).Value = nytt_antal_kombinationer_vektor_tkn2
        ' Percent kept, truncated to two decimals: 1234 kept out of 5000 gives
        ' Int(10000*1234/5000) = 2468, shown as 24.68.
        DataGridView1.Rows(36).Cells(2).Value = Int(10000 * nytt_antal_kombinationer_vektor_tkn2 / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(36).Cells(3).Value = antalet_kombinationer_grundram - nytt_antal_kombinationer_vektor_tkn2
        DataGridView1.Rows(36).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - nytt_antal_kombinationer_vektor_tkn2) / antalet_kombinationer_grundram) / 100

        ' Cell 5 compares the survivors with antalet_kombinationer_grundram_fast, which no method
        ' here changes. Cell 2 instead compares with this filter's input.
        DataGridView1.Rows(36).Cells(5).Value = Int(10000 * (nytt_antal_kombinationer_vektor_tkn2 / antalet_kombinationer_grundram_fast)) / 100

        ' Form89 receives exactly the same five values in the same row.
        Form89.DataGridView1.Rows(36).Cells(1).Value = nytt_antal_kombinationer_vektor_tkn2
        Form89.DataGridView1.Rows(36).Cells(2).Value = Int(10000 * nytt_antal_kombinationer_vektor_tkn2 / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(36).Cells(3).Value = antalet_kombinationer_grundram - nytt_antal_kombinationer_vektor_tkn2
        Form89.DataGridView1.Rows(36).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - nytt_antal_kombinationer_vektor_tkn2) / antalet_kombinationer_grundram) / 100

        Form89.DataGridView1.Rows(36).Cells(5).Value = Int(10000 * (nytt_antal_kombinationer_vektor_tkn2 / antalet_kombinationer_grundram_fast)) / 100


        ' From here on, slots 1 to this count of filtreradenkelrad are the working set for
        ' whichever filter runs next.
        antalet_kombinationer_grundram = nytt_antal_kombinationer_vektor_tkn2
        ' Lets the form process pending messages, such as repainting the updated grids, before
        ' control returns.
        My.Application.DoEvents()


    End Sub

    ''' <summary>
    ''' Counts each row's hits against invers_sekvens_grundram and keeps the row if
    ''' antal_inverssekvenser_grundram is True at that count. invers_grundram_filtreringstyp chooses
    ''' between two ways of counting, and the results go to grid row 30.
    ''' </summary>
    Public Sub Filtrera_inverssekvenser_grundram()

        Dim vektor_inverssekvens As Single
        Dim nytt_antal_kombinationer As Single = 0
        Dim kol_rad_spegelvand As String
        Dim kol_rad_spegelvand_reverserad As String
        Dim antal_dublett As Byte
        Dim vektor_inverssekvens_x As Single
        Dim antal_likheter As String
        Dim test As Integer
        Dim teckenmade As Integer
        ' x sums the hits of all patterns for one row. It is reset before each row's pattern loop.
        Dim x As Byte = 0

        For vektor_inverssekvens = 1 To antalet_kombinationer_grundram

            ' Mode 1 counts, in the reversed row, each pattern that InStr finds in the forward
            ' row. Any other value scans the reversed row position by position.
            If invers_grundram_filtreringstyp = 1 Then

                'Filtrera på inverssekvenser och spegelvänd ekvivalens upptäcker 100 % av invers sekvens rader utan effekt av icke spegelvånda rader (samtnliga rader som innehåller 1X-2, X-21 är numreriskt identiska). Återför XX-33 till X1-33
                kol_rad_spegelvand = filtreradenkelrad(vektor_inverssekvens)

                'Gör om X till 1 där X ersätter 2, och gör om 2 som ersätter 3 till 2
                StrRep("2", "X", kol_rad_spegelvand)
                ' The reversed copy is made after the StrRep calls, so the forward and reversed
                ' rows are compared in the same rewritten form.
                StrRep("3", "2", kol_rad_spegelvand)
                'Gör en kopia av vektor_rad som reverseras
                kol_rad_spegelvand_reverserad = StrReverse(kol_rad_spegelvand)

                ' x is declared Byte, and the sums that build it up are stored in Byte variables.
                x = 0
                'Kolla efter inverssekvens i huvudvektorn och kopians kopian sett i spegelvänd position
                For vektor_inverssekvens_x = 1 To antal_inverssekvens_grundram
                    'Kontrollera om det finns inverssekvens med ett annat tecken i mitten
                    If InStr(kol_rad_spegelvand, invers_sekvens_grundram(vektor_inverssekvens_x)) > 0 Then
                        ' A pattern contributes only when it occurs in the forward row, and then
                        ' it adds its count in the reversed row. A pattern found forward and twice
                        ' in reverse adds 2.
                        antal_dublett = StrCount(kol_rad_spegelvand_reverserad, invers_sekvens_grundram(vektor_inverssekvens_x))
                        x = x + antal_dublett
                    End If
                    ' DoEvents runs once per pattern for every row.
                    My.Application.DoEvents()
                Next

                ' Only rows whose total x is below 101 can be kept.
                If x < 101 And antal_inverssekvenser_grundram(x) = True Then
                    nytt_antal_kombinationer = nytt_antal_kombinationer + 1
                    ' Kept rows go to the same compaction slot scheme as every other filter here,
                    ' using the original row rather than the rewritten copy.
                    filtreradenkelrad(nytt_antal_kombinationer) = filtreradenkelrad(vektor_inverssekvens)
                End If

            Else

                'Originalkod Filtrera inverssekvenser (ingen hänsyn tas till X,3,2 utan dessa skrivs om som 1)
                x = 0
                ' Unlike mode 1, no forward InStr check is made here; only the reversed copy is
                ' scanned for each pattern.
                kol_rad_spegelvand = filtreradenkelrad(vektor_inverssekvens)

                'Gör om X till 1 där X ersätter 2, och gör om 2 som ersätter 3 till 2
                StrRep("2", "X", kol_rad_spegelvand)
                StrRep("3", "2", kol_rad_spegelvand)
                'Gör en kopia av vektor_rad som reverseras
                kol_rad_spegelvand_reverserad = StrReverse(kol_rad_spegelvand)

                'Kolla efter inverssekvens
                For vektor_inverssekvens_x = 1 To antal_inverssekvens_grundram
                    ' test is a 1-based position in the reversed row. The scan for each pattern
                    ' restarts at 1.
                    test = 1
                    ' teckenmade is the pattern length, used to cut an equally long slice of the
                    ' reversed row at position test.
                    teckenmade = Len(invers_sekvens_grundram(vektor_inverssekvens_x))

                    ' Plain patterns match only at position test, and after a hit test jumps past
                    ' the match, so hits never overlap. For the reversed row "1X1X1", pattern "1X"
                    ' and spelobjekt 5, the hits are at 1 and 3, then test reaches 5 and the loop
                    ' ends with x at 2.
                    While spelobjekt > test
                        ' A leading "#" marks a pattern that is searched for anywhere in the
                        ' reversed row, not at position test.
                        If Mid(invers_sekvens_grundram(vektor_inverssekvens_x), 1, 1) = "#" Then
                            ' Bildar ett först ett nytt kortare uppslagsord
                            antal_likheter = Mid(invers_sekvens_grundram(vektor_inverssekvens_x), 2, 1) & Mid(invers_sekvens_grundram(vektor_inverssekvens_x), 2, Len(invers_sekvens_grundram(vektor_inverssekvens_x)) - 1)
                            ' This search does not depend on test, so every step of the loop
                            ' repeats the same StrCount call.
                            If StrCount(kol_rad_spegelvand_reverserad, antal_likheter) > 0 Then
                                ' Aktuell rad har en inverssekvens och kan sparas, DVS den är spegelvänd.
                                x = x + 15
                                ' Setting test to 15 ends the scan when spelobjekt is 15 or less.
                                test = 15
                            Else
                                ' Rad har inte spegelvänd ekvivalent. Flyttar fram vektorn ett steg
                                test = test + 1
                            End If
                        Else
                            ' Nuvarande uppslagsord är korrekt längd och behöver inte trimmas
                            If Mid(kol_rad_spegelvand_reverserad, test, teckenmade) = invers_sekvens_grundram(vektor_inverssekvens_x) Then
                                ' Inverssekvens hittad
                                x = x + 1
                                ' Testa eventuell ny likhet från efterföljande position
                                test = test + Len(invers_sekvens_grundram(vektor_inverssekvens_x))
                            Else
                                ' Flyttar fram vektorn ett steg
                                test = test + 1
                            End If
                        End If
                    End While

                Next

                ' A row with x of 15 or more is dropped before the table is read. Below that, the
                ' row is kept when antal_inverssekvenser_grundram(x) is True.
                If x < 15 Then
                    If antal_inverssekvenser_grundram(x) = True Then
                        nytt_antal_kombinationer = nytt_antal_kombinationer + 1
                        filtreradenkelrad(nytt_antal_kombinationer) = filtreradenkelrad(vektor_inverssekvens)
                    End If
                End If

            End If
        Next


        ' Row 30 holds this filter's figures. They are computed against the count from before this
        ' filter.
        DataGridView1.Rows(30).Cells(1).Value = nytt_antal_kombinationer
        DataGridView1.Rows(30).Cells(2).Value = Int(10000 * nytt_antal_kombinationer / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(30).Cells(3).Value = antalet_kombinationer_grundram - nytt_antal_kombinationer
        DataGridView1.Rows(30).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - nytt_antal_kombinationer) / antalet_kombinationer_grundram) / 100

        DataGridView1.Rows(30).Cells(5).Value = Int(10000 * (nytt_antal_kombinationer / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(30).Cells(1).Value = nytt_antal_kombinationer
        Form89.DataGridView1.Rows(30).Cells(2).Value = Int(10000 * nytt_antal_kombinationer / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(30).Cells(3).Value = antalet_kombinationer_grundram - nytt_antal_kombinationer
        Form89.DataGridView1.Rows(30).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - nytt_antal_kombinationer) / antalet_kombinationer_grundram) / 100

        Form89.DataGridView1.Rows(30).Cells(5).Value = Int(10000 * (nytt_antal_kombinationer / antalet_kombinationer_grundram_fast)) / 100

        ' The surviving rows become the working set for the next filter.
        antalet_kombinationer_grundram = nytt_antal_kombinationer
        My.Application.DoEvents()


    End Sub

    ''' <summary>
    ''' Counts how many entries of inverstyper_grundram occur both in the rewritten row and in its
    ''' reverse. The row is kept if antal_inverstyper_grundram is True at that count, and the
    ''' results go to grid row 29.
    ''' </summary>
    Public Sub Filtrera_inverstyper_grundram()

        Dim vektor_inverstyp As Single
        Dim nytt_antal_kombinationer As Single = 0
        Dim kol_rad As String
        Dim kol_rad_spegelvand_reverserad As String
        Dim antal_dublett As Byte
        Dim vektor_inverstyp_x As Single
        Dim inverstyp_likhet As String

        nytt_antal_kombinationer = 0

        'Filtrera inverstyper
        For vektor_inverstyp = 1 To antalet_kombinationer_grundram
            ' antal_dublett restarts at 0 for each row and can reach at most
            ' antal_inverstyp_grundram.
            antal_dublett = 0
            ' The StrRep calls work on kol_rad. The row that is kept is read again from
            ' filtreradenkelrad, not from this rewritten string.
            kol_rad = filtreradenkelrad(vektor_inverstyp)

            'Gör om X till 1 där X ersätter 2, och gör om 2 som ersätter 3 till 2
            StrRep("2", "X", kol_rad)
            StrRep("3", "2", kol_rad)
            ' The reverse is taken after the rewrite, so both strings use the same signs.
            kol_rad_spegelvand_reverserad = StrReverse(kol_rad)
            ' With kol_rad "1213" and type "12", the reverse "3121" also contains "12", so the
            ' type counts. A type found in only one direction adds nothing.
            For vektor_inverstyp_x = 1 To antal_inverstyp_grundram
                ' The surrounding "*" makes Like test for the type anywhere in the string. Any ?,
                ' # or [ inside an entry acts as a Like wildcard, not as a literal character.
                inverstyp_likhet = "*" & inverstyper_grundram(vektor_inverstyp_x) & "*"
                'Kontrollera om huvudkolumn inte innehåller inverstyp med ett annat tecken i mitten
                'UPPTÄCKER 3-1-2 OCH 1-2-3 SAMT ÄVEN 2-3-1 PÅ BEKOSTNAD AV 1-3-2 SAMT 2-1-3 SOM TAS BORT PÅ GRUND AV INVERTERING
                'Kontrollera om huvudkolumn inte innehåller inverstyp med ett annat tecken i mitten och ej heller spegelvänd kolumn
                If kol_rad Like inverstyp_likhet And kol_rad_spegelvand_reverserad Like inverstyp_likhet Then antal_dublett = antal_dublett + 1
            Next
            'Spara unika inverstyper samt högst den dublett som är tillåten
            If antal_inverstyper_grundram(antal_dublett) = True Then
                ' antal_dublett indexes antal_inverstyper_grundram directly, so each allowed
                ' number of shared types needs its own True entry.
                nytt_antal_kombinationer = nytt_antal_kombinationer + 1
                filtreradenkelrad(nytt_antal_kombinationer) = filtreradenkelrad(vektor_inverstyp)
            End If
        Next

        ' Row 29 holds this filter's kept, removed and percentage figures.
        DataGridView1.Rows(29).Cells(1).Value = nytt_antal_kombinationer
        DataGridView1.Rows(29).Cells(2).Value = Int(10000 * nytt_antal_kombinationer / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(29).Cells(3).Value = antalet_kombinationer_grundram - nytt_antal_kombinationer
        DataGridView1.Rows(29).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - nytt_antal_kombinationer) / antalet_kombinationer_grundram) / 100

        DataGridView1.Rows(29).Cells(5).Value = Int(10000 * (nytt_antal_kombinationer / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(29).Cells(1).Value = nytt_antal_kombinationer
        Form89.DataGridView1.Rows(29).Cells(2).Value = Int(10000 * nytt_antal_kombinationer / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(29).Cells(3).Value = antalet_kombinationer_grundram - nytt_antal_kombinationer
        Form89.DataGridView1.Rows(29).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - nytt_antal_kombinationer) / antalet_kombinationer_grundram) / 100

        Form89.DataGridView1.Rows(29).Cells(5).Value = Int(10000 * (nytt_antal_kombinationer / antalet_kombinationer_grundram_fast)) / 100

        ' The surviving rows become the working set for the next filter.
        antalet_kombinationer_grundram = nytt_antal_kombinationer
        My.Application.DoEvents()


    End Sub


    ''' <summary>
    ''' Counts the places in each row where a 1 follows a "-", and keeps the row if
    ''' antalettor_uppkomster is True at that count. The results go to grid row 31.
    ''' </summary>
    Public Sub Filtrera_antal_ettor_uppkomster_grundram()

        Dim kol_rad As String
        Dim antalet_ettor_uppkommer As Byte
        Dim nytt_antal_kombinationer As Single

        For vektor_antalettor = 1 To antalet_kombinationer_grundram
            ' The "-" prefix gives a 1 in the row's first position the same "-" in front as later
            ' ones, so StrCount can find "-1" there too.
            kol_rad = "-" & filtreradenkelrad(vektor_antalettor)
            'Gör om X till 1 där X ersätter 2, och gör om 2 som ersätter 3 till 2
            StrRep("2", "-", kol_rad)
            StrRep("3", "-", kol_rad)
            StrRep("4", "-", kol_rad)
            ' Only a 1 directly after "-" is matched, so in a string such as "-11-1" StrCount
            ' reports 2, not the three 1s.
            antalet_ettor_uppkommer = StrCount(kol_rad, "-1")
            ' The count indexes antalettor_uppkomster directly.
            If antalettor_uppkomster(antalet_ettor_uppkommer) = True Then
                nytt_antal_kombinationer = nytt_antal_kombinationer + 1
                filtreradenkelrad(nytt_antal_kombinationer) = filtreradenkelrad(vektor_antalettor)
            End If
        Next

        ' Row 31 holds this filter's figures, computed before the count is replaced.
        DataGridView1.Rows(31).Cells(1).Value = nytt_antal_kombinationer
        DataGridView1.Rows(31).Cells(2).Value = Int(10000 * nytt_antal_kombinationer / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(31).Cells(3).Value = antalet_kombinationer_grundram - nytt_antal_kombinationer
        DataGridView1.Rows(31).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - nytt_antal_kombinationer) / antalet_kombinationer_grundram) / 100

        DataGridView1.Rows(31).Cells(5).Value = Int(10000 * (nytt_antal_kombinationer / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(31).Cells(1).Value = nytt_antal_kombinationer
        Form89.DataGridView1.Rows(31).Cells(2).Value = Int(10000 * nytt_antal_kombinationer / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(31).Cells(3).Value = antalet_kombinationer_grundram - nytt_antal_kombinationer
        Form89.DataGridView1.Rows(31).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - nytt_antal_kombinationer) / antalet_kombinationer_grundram) / 100

        Form89.DataGridView1.Rows(31).Cells(5).Value = Int(10000 * (nytt_antal_kombinationer / antalet_kombinationer_grundram_fast)) / 100


        ' The surviving rows become the working set for the next filter.
        antalet_kombinationer_grundram = nytt_antal_kombinationer
        My.Application.DoEvents()


    End Sub

    ''' <summary>
    ''' Same scheme as the filter above, but it counts places where a 2 follows a "-". It checks
    ''' antalkryss_uppkomster and reports in grid row 32.
    ''' </summary>
    Public Sub Filtrera_antal_kryss_uppkomster_grundram()

        Dim kol_rad As String
        Dim antalet_kryss_uppkommer As Byte
        Dim nytt_antal_kombinationer As Single


        For vektor_antalkryss = 1 To antalet_kombinationer_grundram
            ' The "-" prefix lets a 2 at the row's first position match "-2".
            kol_rad = "-" & filtreradenkelrad(vektor_antalkryss)
            'Gör om X till 1 där X ersätter 2, och gör om 2 som ersätter 3 till 2
            StrRep("1", "-", kol_rad)
            StrRep("3", "-", kol_rad)
            StrRep("4", "-", kol_rad)
            ' In a string such as "-2-22" StrCount reports 2, one per "-2".
            antalet_kryss_uppkommer = StrCount(kol_rad, "-2")
            If antalkryss_uppkomster(antalet_kryss_uppkommer) = True Then
                nytt_antal_kombinationer = nytt_antal_kombinationer + 1
                filtreradenkelrad(nytt_antal_kombinationer) = filtreradenkelrad(vektor_antalkryss)
            End If
        Next

        ' Row 32 holds this filter's figures.
        DataGridView1.Rows(32).Cells(1).Value = nytt_antal_kombinationer
        DataGridView1.Rows(32).Cells(2).Value = Int(10000 * nytt_antal_kombinationer / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(32).Cells(3).Value = antalet_kombinationer_grundram - nytt_antal_kombinationer
        DataGridView1.Rows(32).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - nytt_antal_kombinationer) / antalet_kombinationer_grundram) / 100

        DataGridView1.Rows(32).Cells(5).Value = Int(10000 * (nytt_antal_kombinationer / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(32).Cells(1).Value = nytt_antal_kombinationer
        Form89.DataGridView1.Rows(32).Cells(2).Value = Int(10000 * nytt_antal_kombinationer / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(32).Cells(3).Value = antalet_kombinationer_grundram - nytt_antal_kombinationer
        Form89.DataGridView1.Rows(32).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - nytt_antal_kombinationer) / antalet_kombinationer_grundram) / 100

        Form89.DataGridView1.Rows(32).Cells(5).Value = Int(10000 * (nytt_antal_kombinationer / antalet_kombinationer_grundram_fast)) / 100
        ' The surviving rows become the working set for the next filter.
        antalet_kombinationer_grundram = nytt_antal_kombinationer
        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Same scheme again for places where a 3 follows a "-". It checks antaltvaor_uppkomster and
    ''' reports in grid row 33.
    ''' </summary>
    Public Sub Filtrera_antal_tvaor_uppkomster_grundram()

        Dim kol_rad As String
        Dim antalet_tvaor_uppkommer As Byte
        Dim nytt_antal_kombinationer As Single = 0


        For vektor_antaltvaor = 1 To antalet_kombinationer_grundram
            ' The "-" prefix lets a 3 at the row's first position match "-3".
            kol_rad = "-" & filtreradenkelrad(vektor_antaltvaor)
            'Gör om X till 1 där X ersätter 2, och gör om 2 som ersätter 3 till 2
            StrRep("1", "-", kol_rad)
            StrRep("2", "-", kol_rad)
            StrRep("4", "-", kol_rad)
            ' In a string such as "-3-33" StrCount reports 2, one per "-3".
            antalet_tvaor_uppkommer = StrCount(kol_rad, "-3")
            If antaltvaor_uppkomster(antalet_tvaor_uppkommer) = True Then
                nytt_antal_kombinationer = nytt_antal_kombinationer + 1
                filtreradenkelrad(nytt_antal_kombinationer) = filtreradenkelrad(vektor_antaltvaor)
            End If
        Next

        ' Row 33 holds this filter's figures.
        DataGridView1.Rows(33).Cells(1).Value = nytt_antal_kombinationer
        DataGridView1.Rows(33).Cells(2).Value = Int(10000 * nytt_antal_kombinationer / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(33).Cells(3).Value = antalet_kombinationer_grundram - nytt_antal_kombinationer
        DataGridView1.Rows(33).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - nytt_antal_kombinationer) / antalet_kombinationer_grundram) / 100

        DataGridView1.Rows(33).Cells(5).Value = Int(10000 * (nytt_antal_kombinationer / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(33).Cells(1).Value = nytt_antal_kombinationer
        Form89.DataGridView1.Rows(33).Cells(2).Value = Int(10000 * nytt_antal_kombinationer / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(33).Cells(3).Value = antalet_kombinationer_grundram - nytt_antal_kombinationer
        Form89.DataGridView1.Rows(33).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - nytt_antal_kombinationer) / antalet_kombinationer_grundram) / 100

        Form89.DataGridView1.Rows(33).Cells(5).Value = Int(10000 * (nytt_antal_kombinationer / antalet_kombinationer_grundram_fast)) / 100
        ' The surviving rows become the working set for the next filter.
        antalet_kombinationer_grundram = nytt_antal_kombinationer
        My.Application.DoEvents()

    End Sub
    ''' <summary>
    ''' Sums the three "-1", "-2" and "-3" counts for each row and keeps the row if
    ''' antal1x2_uppkomster is True at that sum. The results go to grid row 34.
    ''' </summary>
    Public Sub Filtrera_antal_1x2_uppkomster_grundram()

        Dim kol_rad_1, kol_rad_2, kol_rad_3 As String
        Dim antalet_ettor_uppkommer As Byte
        Dim antalet_kryss_uppkommer As Byte
        Dim antalet_tvaor_uppkommer As Byte
        Dim summa_antal_ettor_kryss_tvaor_uppkommer As Byte
        Dim nytt_antal_kombinationer As Single = 0

        For vektor_antal1x2 = 1 To antalet_kombinationer_grundram

            summa_antal_ettor_kryss_tvaor_uppkommer = 0

            ' Each of the three strings is rebuilt from the original row, so the rewriting done
            ' for one sign does not affect the others.
            kol_rad_1 = "-" & filtreradenkelrad(vektor_antal1x2)
            StrRep("2", "-", kol_rad_1)
            StrRep("3", "-", kol_rad_1)
            StrRep("4", "-", kol_rad_1)
            antalet_ettor_uppkommer = StrCount(kol_rad_1, "-1")

            kol_rad_2 = "-" & filtreradenkelrad(vektor_antal1x2)
            StrRep("1", "-", kol_rad_2)
            StrRep("3", "-", kol_rad_2)
            StrRep("4", "-", kol_rad_2)
            antalet_kryss_uppkommer = StrCount(kol_rad_2, "-2")

            kol_rad_3 = "-" & filtreradenkelrad(vektor_antal1x2)
            StrRep("1", "-", kol_rad_3)
            StrRep("2", "-", kol_rad_3)
            StrRep("4", "-", kol_rad_3)
            antalet_tvaor_uppkommer = StrCount(kol_rad_3, "-3")

            ' For counts of 2, 1 and 1 the sum is 4, and antal1x2_uppkomster(4) decides whether
            ' the row is kept.
            summa_antal_ettor_kryss_tvaor_uppkommer = antalet_ettor_uppkommer + antalet_kryss_uppkommer + antalet_tvaor_uppkommer

            If antal1x2_uppkomster(summa_antal_ettor_kryss_tvaor_uppkommer) = True Then
                nytt_antal_kombinationer = nytt_antal_kombinationer + 1
                filtreradenkelrad(nytt_antal_kombinationer) = filtreradenkelrad(vektor_antal1x2)
            End If
        Next

        ' Row 34 holds this filter's figures.
        DataGridView1.Rows(34).Cells(1).Value = nytt_antal_kombinationer
        DataGridView1.Rows(34).Cells(2).Value = Int(10000 * nytt_antal_kombinationer / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(34).Cells(3).Value = antalet_kombinationer_grundram - nytt_antal_kombinationer
        DataGridView1.Rows(34).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - nytt_antal_kombinationer) / antalet_kombinationer_grundram) / 100

        DataGridView1.Rows(34).Cells(5).Value = Int(10000 * (nytt_antal_kombinationer / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(34).Cells(1).Value = nytt_antal_kombinationer
        Form89.DataGridView1.Rows(34).Cells(2).Value = Int(10000 * nytt_antal_kombinationer / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(34).Cells(3).Value = antalet_kombinationer_grundram - nytt_antal_kombinationer
        Form89.DataGridView1.Rows(34).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - nytt_antal_kombinationer) / antalet_kombinationer_grundram) / 100

        Form89.DataGridView1.Rows(34).Cells(5).Value = Int(10000 * (nytt_antal_kombinationer / antalet_kombinationer_grundram_fast)) / 100
        ' The surviving rows become the working set for the next filter.
        antalet_kombinationer_grundram = nytt_antal_kombinationer
        My.Application.DoEvents()


    End Sub

    ''' <summary>
    ''' Works out the same three counts as the filter above, but checks each one separately against
    ''' the single table antalekt_uppkomster. The results go to grid row 35.
    ''' </summary>
    Public Sub Filtrera_antal_ekt_uppkomster_grundram()

        Dim kol_rad_1, kol_rad_2, kol_rad_3 As String
        Dim antalet_ettor_uppkommer As Byte
        Dim antalet_kryss_uppkommer As Byte
        Dim antalet_tvaor_uppkommer As Byte
        Dim nytt_antal_kombinationer As Single = 0

        For vektor_antalekt = 1 To antalet_kombinationer_grundram
            kol_rad_1 = "-" & filtreradenkelrad(vektor_antalekt)
            StrRep("2", "-", kol_rad_1)
            StrRep("3", "-", kol_rad_1)
            StrRep("4", "-", kol_rad_1)
            antalet_ettor_uppkommer = StrCount(kol_rad_1, "-1")

            kol_rad_2 = "-" & filtreradenkelrad(vektor_antalekt)
            StrRep("1", "-", kol_rad_2)
            StrRep("3", "-", kol_rad_2)
            StrRep("4", "-", kol_rad_2)
            antalet_kryss_uppkommer = StrCount(kol_rad_2, "-2")

            kol_rad_3 = "-" & filtreradenkelrad(vektor_antalekt)
            StrRep("1", "-", kol_rad_3)
            StrRep("2", "-", kol_rad_3)
            StrRep("4", "-", kol_rad_3)
            antalet_tvaor_uppkommer = StrCount(kol_rad_3, "-3")

            ' A row is kept if any one of its three counts is allowed. With counts 3, 0 and 1 and
            ' only entry 3 True, the row survives. Or does not short-circuit, so all three lookups
            ' are always made.
            If antalekt_uppkomster(antalet_ettor_uppkommer) = True Or antalekt_uppkomster(antalet_kryss_uppkommer) = True Or antalekt_uppkomster(antalet_tvaor_uppkommer) = True Then

                nytt_antal_kombinationer = nytt_antal_kombinationer + 1
                filtreradenkelrad(nytt_antal_kombinationer) = filtreradenkelrad(vektor_antalekt)

            End If

        Next

        ' Row 35 holds this filter's figures.
        DataGridView1.Rows(35).Cells(1).Value = nytt_antal_kombinationer
        DataGridView1.Rows(35).Cells(2).Value = Int(10000 * nytt_antal_kombinationer / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(35).Cells(3).Value = antalet_kombinationer_grundram - nytt_antal_kombinationer
        DataGridView1.Rows(35).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - nytt_antal_kombinationer) / antalet_kombinationer_grundram) / 100

        DataGridView1.Rows(35).Cells(5).Value = Int(10000 * (nytt_antal_kombinationer / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(35).Cells(1).Value = nytt_antal_kombinationer
        Form89.DataGridView1.Rows(35).Cells(2).Value = Int(10000 * nytt_antal_kombinationer / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(35).Cells(3).Value = antalet_kombinationer_grundram - nytt_antal_kombinationer
        Form89.DataGridView1.Rows(35).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - nytt_antal_kombinationer) / antalet_kombinationer_grundram) / 100

        Form89.DataGridView1.Rows(35).Cells(5).Value = Int(10000 * (nytt_antal_kombinationer / antalet_kombinationer_grundram_fast)) / 100
        ' The surviving rows become the working set for the next filter.
        antalet_kombinationer_grundram = nytt_antal_kombinationer
        ' Lets the form repaint the updated grids before control returns.
        My.Application.DoEvents()

    End Sub


End Class
