Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps a row when the longest unbroken run of any one code (1, 2 or 3) in its first
    ''' spelobjekt characters has a length flagged in antal_ekt_ifoljd_grundram. Like every filter
    ''' here, it reads rows 1 to antalet_kombinationer_grundram of filtreradenkelrad, packs the kept
    ''' rows to the front of the same array and then lowers that count, so calling the filters one
    ''' after another chains them.
    ''' </summary>
    Sub Filtrera_antalekt_foljd_grundram()

        ' Single counters hold whole numbers exactly only up to 16,777,216, which bounds how many
        ' rows a pass can index.
        Dim j, k As Single
        Dim n0 As Byte = 0
        Dim n1 As Byte = 0
        Dim n2 As Byte = 0
        Dim maxrad1 As Byte = 0
        Dim maxrad2 As Byte = 0
        Dim maxrad3 As Byte = 0
        ' Starts at 0 on every call, because a local without an initialiser does; it is both the
        ' kept count and the next write slot.
        Dim foljder As Single

        ' Rader med antalet X ettor,nTror,X1,X2,X3 i följd 
        For j = 1 To antalet_kombinationer_grundram

            ' Run lengths and maxima restart for each row. Byte is enough because they never
            ' exceed spelobjekt.
            n0 = 0
            n1 = 0
            n2 = 0
            maxrad1 = 0
            maxrad2 = 0
            maxrad3 = 0

            ' Mid beyond the end of a shorter row returns an empty string, so those positions
            ' match no branch and leave the runs unchanged.
            For k = 1 To spelobjekt

                ' Each code extends its own run and ends the other two. For "11213" the result
                ' after the fifth character is maxrad1 = 2, maxrad2 = 1 and maxrad3 = 1.
                If Mid(filtreradenkelrad(CInt(j)), CInt(k), 1) = "1" Then
                    n0 = n0 + 1
                    If n0 > maxrad1 Then maxrad1 = n0
                    If n1 > maxrad2 Then maxrad2 = n1
                    If n2 > maxrad3 Then maxrad3 = n2
                    n1 = 0
                    n2 = 0
                End If

                If Mid(filtreradenkelrad(CInt(j)), CInt(k), 1) = "2" Then
                    n1 = n1 + 1
                    If n0 > maxrad1 Then maxrad1 = n0
                    If n1 > maxrad2 Then maxrad2 = n1
                    If n2 > maxrad3 Then maxrad3 = n2
                    n0 = 0
                    n2 = 0
                End If

                If Mid(filtreradenkelrad(CInt(j)), CInt(k), 1) = "3" Then
                    n2 = n2 + 1
                    If n0 > maxrad1 Then maxrad1 = n0
                    If n1 > maxrad2 Then maxrad2 = n1
                    If n2 > maxrad3 Then maxrad3 = n2
                    n0 = 0
                    n1 = 0

                End If

            Next


            ' Folds in the runs still open when the row ends.
            If n0 > maxrad1 Then maxrad1 = n0
            If n1 > maxrad2 Then maxrad2 = n1
            If n2 > maxrad3 Then maxrad3 = n2

            ' The flag arrays are indexed by run length, so index 0 must exist. A code absent from
            ' the row has a maximum of 0, and the flag at index 0 decides whether that absence
            ' alone keeps the row. For "11213" the row is kept if entry 2 or entry 1 is set.
            If antal_ekt_ifoljd_grundram(maxrad1) Or antal_ekt_ifoljd_grundram(maxrad2) Or antal_ekt_ifoljd_grundram(maxrad3) Then
                foljder = foljder + 1
                ' Slot foljder never passes j, so writing there cannot overwrite a row not yet
                ' read. Slots after the new count keep old strings, which later passes ignore.
                filtreradenkelrad(CInt(foljder)) = filtreradenkelrad(CInt(j))
            End If

        Next j

        DataGridView1.Rows(7).Cells(1).Value = foljder
        ' Percentages are truncated, not rounded, to two decimals. For example, 243 kept of 729
        ' gives Int(2430000 / 729) = 3333, shown as 33.33. The divisor is the count before this
        ' filter ran.
        DataGridView1.Rows(7).Cells(2).Value = Int((10000 * foljder) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(7).Cells(3).Value = antalet_kombinationer_grundram - foljder
        DataGridView1.Rows(7).Cells(4).Value = Int((10000 * (antalet_kombinationer_grundram - foljder)) / antalet_kombinationer_grundram) / 100
        ' Unlike cell 2, this share divides by antalet_kombinationer_grundram_fast, which no
        ' method here changes, so it shows the combined effect of all filters run so far.
        DataGridView1.Rows(7).Cells(5).Value = Int(10000 * (foljder / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(7).Cells(1).Value = foljder
        Form89.DataGridView1.Rows(7).Cells(2).Value = Int((10000 * foljder) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(7).Cells(3).Value = antalet_kombinationer_grundram - foljder
        Form89.DataGridView1.Rows(7).Cells(4).Value = Int((10000 * (antalet_kombinationer_grundram - foljder)) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(7).Cells(5).Value = Int(10000 * (foljder / antalet_kombinationer_grundram_fast)) / 100

        ' Must come after the grid writes, since they divide by the old count. From here on only
        ' the first foljder slots are live rows for the next filter.
        antalet_kombinationer_grundram = foljder
        ' Lets both grids repaint before the caller starts the next filter.
        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Keeps a row when its total number of 1s, 2s or 3s is flagged in antal_ekt_grundram; one
    ''' allowed count among the three is enough. Results go to row 3 of both tables.
    ''' </summary>
    Sub Filtrera_antalekt_grundram()

        '--- filtrera antalet ettor
        Dim j As Single
        Dim k As Single
        Dim n0 As Byte = 0
        Dim n1 As Byte = 0
        Dim n2 As Byte = 0


        For j = 1 To antalet_kombinationer_grundram

            n0 = 0
            n1 = 0
            n2 = 0

            ' The whole stored string is passed here, not just the first spelobjekt characters
            ' that the run filter reads. For "11213" the counts are 3, 1 and 1, so the row
            ' survives if entry 3 or entry 1 is set.
            n0 = StrCount(filtreradenkelrad(CInt(j)), "1")
            n1 = StrCount(filtreradenkelrad(CInt(j)), "2")
            n2 = StrCount(filtreradenkelrad(CInt(j)), "3")


            If antal_ekt_grundram(n0) Or antal_ekt_grundram(n1) Or antal_ekt_grundram(n2) Then
                ' k starts at 0 by default and always points at the last kept slot.
                k = k + 1
                filtreradenkelrad(CInt(k)) = filtreradenkelrad(CInt(j))

            End If

        Next j

        '--- spara värden 

        DataGridView1.Rows(3).Cells(1).Value = k
        DataGridView1.Rows(3).Cells(2).Value = Int((10000 * k) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(3).Cells(3).Value = antalet_kombinationer_grundram - k
        DataGridView1.Rows(3).Cells(4).Value = Int((10000 * (antalet_kombinationer_grundram - k)) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(3).Cells(5).Value = Int(10000 * (k / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(3).Cells(1).Value = k
        Form89.DataGridView1.Rows(3).Cells(2).Value = Int((10000 * k) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(3).Cells(3).Value = antalet_kombinationer_grundram - k
        Form89.DataGridView1.Rows(3).Cells(4).Value = Int((10000 * (antalet_kombinationer_grundram - k)) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(3).Cells(5).Value = Int(10000 * (k / antalet_kombinationer_grundram_fast)) / 100

        antalet_kombinationer_grundram = k
        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Keeps a row when the summed occurrence count of all patterns sekvens_grundram(1 to
    ''' antal_sekvens_grundram) is flagged in antal_sekvenser_grundram. Results go to row 28.
    ''' </summary>
    Sub Filtrera_sekvenstyp_grundram()

        '- ----Filterar utifrån 1, 2 sekvens 
        Dim sek_ekt(14) As Byte
        Dim j As Single
        Dim i As Single
        Dim k As Single
        Dim n As Byte
        Dim textrad1, textrad2 As String
        Dim antal_ekt As Integer = 0

        '--- filtrera sekvens  forts
        ' Sekvens 
        If sekvens_grundram_filtreringstyp = 1 Then
            ' Only filtering type 1 runs the loop. With any other type, k stays 0, row 28 reports
            ' nothing kept and the live count becomes 0.
            n = 0

            For j = 1 To antalet_kombinationer_grundram
                antal_ekt = 0
                ' The row is copied so the translation below works on textrad1, while the
                ' copy-back still uses the stored row.
                textrad1 = filtreradenkelrad(CInt(j))

                ' räkna ihop ettor och 2: or
                StrRep("2", "X", textrad1)
                ' The order matters: 2 becomes X before 3 becomes 2, so the new 2s are not turned
                ' into X as well. Patterns are therefore written with 1, X and 2, so the stored
                ' "123" is matched as "1X2".
                StrRep("3", "2", textrad1)

                For i = 1 To antal_sekvens_grundram
                    ' Every pattern adds its own count, so one stretch of the row can count more
                    ' than once when two patterns share characters, as "1X" and "X2" both do in
                    ' "1X2".
                    n = StrCount(textrad1, sekvens_grundram(CInt(i)))
                    antal_ekt = antal_ekt + n
                Next

                ' antal_ekt can go beyond spelobjekt when patterns overlap, so
                ' antal_sekvenser_grundram needs entries up to the highest total the patterns can
                ' give.
                If antal_sekvenser_grundram(antal_ekt) Then
                    k = k + 1
                    filtreradenkelrad(CInt(k)) = filtreradenkelrad(CInt(j))
                End If
            Next j
        End If

        '--- spara värden 
        DataGridView1.Rows(28).Cells(1).Value = k
        DataGridView1.Rows(28).Cells(2).Value = Int((10000 * k) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(28).Cells(3).Value = antalet_kombinationer_grundram - k
        DataGridView1.Rows(28).Cells(4).Value = Int((10000 * (antalet_kombinationer_grundram - k)) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(28).Cells(5).Value = Int(10000 * (k / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(28).Cells(1).Value = k
        Form89.DataGridView1.Rows(28).Cells(2).Value = Int((10000 * k) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(28).Cells(3).Value = antalet_kombinationer_grundram - k
        Form89.DataGridView1.Rows(28).Cells(4).Value = Int((10000 * (antalet_kombinationer_grundram - k)) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(28).Cells(5).Value = Int(10000 * (k / antalet_kombinationer_grundram_fast)) / 100

        antalet_kombinationer_grundram = k
        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Keeps a row when the number of filter types filtertyp_grundram(1 to
    ''' antal_filtertyp_grundram) found in its translated first spelobjekt characters is flagged in
    ''' antal_filtertyper_grundram. Results go to row 27.
    ''' </summary>
    Sub Filtrera_filtertyp_grundram()

        '--- filtrera filtertyper

        Dim j As Single
        Dim i As Single
        Dim k As Single
        Dim textrad1 As String
        Dim textrad2 As String
        Dim antal_ekt As Byte = 0

        For j = 1 To antalet_kombinationer_grundram
            antal_ekt = 0

            ' räkna ihop ettor och 2:or
            textrad1 = Mid(filtreradenkelrad(CInt(j)), 1, spelobjekt)
            StrRep("2", "X", textrad1)
            StrRep("3", "2", textrad1)
            ' These DoEvents calls, once per row and once per pattern, let the form handle events
            ' during a long pass, at the cost of extra time per test.
            My.Application.DoEvents()

            For i = 1 To antal_filtertyp_grundram
                ' Wrapping the type in * lets Like match it anywhere in the row. Characters such
                ' as ?, #, [ and ] inside a type act as Like wildcards, not as literal characters.
                textrad2 = "*" & filtertyp_grundram(CInt(i)) & "*"
                If textrad1 Like textrad2 Then
                    ' Each type adds at most 1 however often it occurs, unlike the summed counts
                    ' in the sequence filter.
                    antal_ekt = antal_ekt + 1
                End If
                My.Application.DoEvents()
            Next

            ' antal_ekt ranges from 0 to antal_filtertyp_grundram, so the flag array needs entries
            ' over that whole range.
            If antal_filtertyper_grundram(antal_ekt) Then
                k = k + 1
                filtreradenkelrad(CInt(k)) = filtreradenkelrad(CInt(j))
            End If

        Next j

        '--- spara värden 
        DataGridView1.Rows(27).Cells(1).Value = k
        DataGridView1.Rows(27).Cells(2).Value = Int((10000 * k) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(27).Cells(3).Value = antalet_kombinationer_grundram - k
        DataGridView1.Rows(27).Cells(4).Value = Int((10000 * (antalet_kombinationer_grundram - k)) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(27).Cells(5).Value = Int(10000 * (k / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(27).Cells(1).Value = k
        Form89.DataGridView1.Rows(27).Cells(2).Value = Int((10000 * k) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(27).Cells(3).Value = antalet_kombinationer_grundram - k
        Form89.DataGridView1.Rows(27).Cells(4).Value = Int((10000 * (antalet_kombinationer_grundram - k)) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(27).Cells(5).Value = Int(10000 * (k / antalet_kombinationer_grundram_fast)) / 100

        antalet_kombinationer_grundram = k
        My.Application.DoEvents()

    End Sub

#Region "eliminera tripplar dubletter"

    ''' <summary>
    ''' Keeps a row when its number of runs of exactly three 1s is flagged in
    ''' antalettor_tripplar_grundram, with results on row 22. The next two methods do the same for
    ''' codes 2 and 3 on rows 23 and 24.
    ''' </summary>
    Sub Filtrera_antal_ettor_tripplar_grundram()

        Dim j As Single
        Dim k As Single
        Dim textrad As String
        Dim n0 As Byte

        For j = 1 To antalet_kombinationer_grundram

            ' The dashes at both ends let a run at the start or end of the row match the same
            ' dash-bounded pattern as a run in the middle.
            textrad = "-" & filtreradenkelrad(CInt(j)) & "-"
            ' Every other code, 4 included, becomes a dash, leaving only 1s between separators.
            ' For example, "21113" becomes "--111--" and counts 1, while "1111" becomes "-1111-"
            ' and counts 0 because a run of four is not a triple.
            StrRep("2", "-", textrad)
            StrRep("3", "-", textrad)
            StrRep("4", "-", textrad)

            n0 = StrCount(textrad, "-111-")

            '--- spara värden 
            If antalettor_tripplar_grundram(n0) Then
                k = k + 1
                filtreradenkelrad(CInt(k)) = filtreradenkelrad(CInt(j))
            End If
        Next j


        '--- spara värden 

        DataGridView1.Rows(22).Cells(1).Value = k
        DataGridView1.Rows(22).Cells(2).Value = Int((10000 * k) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(22).Cells(3).Value = antalet_kombinationer_grundram - k
        DataGridView1.Rows(22).Cells(4).Value = Int((10000 * (antalet_kombinationer_grundram - k)) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(22).Cells(5).Value = Int(10000 * (k / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(22).Cells(1).Value = k
        Form89.DataGridView1.Rows(22).Cells(2).Value = Int((10000 * k) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(22).Cells(3).Value = antalet_kombinationer_grundram - k
        Form89.DataGridView1.Rows(22).Cells(4).Value = Int((10000 * (antalet_kombinationer_grundram - k)) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(22).Cells(5).Value = Int(10000 * (k / antalet_kombinationer_grundram_fast)) / 100

        ' Shrinking the live count here makes the next filter see only the rows kept by this one.
        antalet_kombinationer_grundram = k
        My.Application.DoEvents()

    End Sub

    Sub Filtrera_antal_kryss_tripplar_grundram()

        Dim j As Single
        Dim k As Single
        Dim textrad As String
        Dim n0 As Byte

        For j = 1 To antalet_kombinationer_grundram

            textrad = "-" & filtreradenkelrad(CInt(j)) & "-"
            StrRep("1", "-", textrad)
            StrRep("3", "-", textrad)
            StrRep("4", "-", textrad)

            ' Only 2s survive the replacements, so "12223" becomes "--222--" and counts one
            ' triple.
            n0 = StrCount(textrad, "-222-")

            '--- spara värden 
            If antalkryss_tripplar_grundram(n0) Then
                k = k + 1
                filtreradenkelrad(CInt(k)) = filtreradenkelrad(CInt(j))
            End If
        Next j

        '--- spara värden 

        DataGridView1.Rows(23).Cells(1).Value = k
        DataGridView1.Rows(23).Cells(2).Value = Int((10000 * k) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(23).Cells(3).Value = antalet_kombinationer_grundram - k
        DataGridView1.Rows(23).Cells(4).Value = Int((10000 * (antalet_kombinationer_grundram - k)) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(23).Cells(5).Value = Int(10000 * (k / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(23).Cells(1).Value = k
        Form89.DataGridView1.Rows(23).Cells(2).Value = Int((10000 * k) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(23).Cells(3).Value = antalet_kombinationer_grundram - k
        Form89.DataGridView1.Rows(23).Cells(4).Value = Int((10000 * (antalet_kombinationer_grundram - k)) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(23).Cells(5).Value = Int(10000 * (k / antalet_kombinationer_grundram_fast)) / 100

        antalet_kombinationer_grundram = k
        My.Application.DoEvents()

    End Sub

    Sub Filtrera_antal_tvaor_tripplar_grundram()

        Dim j As Single
        Dim k As Single
        Dim textrad As String
        Dim n0 As Byte

        For j = 1 To antalet_kombinationer_grundram

            textrad = "-" & filtreradenkelrad(CInt(j)) & "-"
            StrRep("1", "-", textrad)
            StrRep("2", "-", textrad)
            StrRep("4", "-", textrad)

            ' Only 3s survive here, so "31333" becomes "-3-333-": the run of three counts 1 and
            ' the lone 3 counts nothing.
            n0 = StrCount(textrad, "-333-")

            '--- spara värden 
            If antaltvaor_tripplar_grundram(n0) Then
                k = k + 1
                filtreradenkelrad(CInt(k)) = filtreradenkelrad(CInt(j))
            End If
        Next j

        '--- spara värden 

        DataGridView1.Rows(24).Cells(1).Value = k
        DataGridView1.Rows(24).Cells(2).Value = Int((10000 * k) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(24).Cells(3).Value = antalet_kombinationer_grundram - k
        DataGridView1.Rows(24).Cells(4).Value = Int((10000 * (antalet_kombinationer_grundram - k)) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(24).Cells(5).Value = Int(10000 * (k / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(24).Cells(1).Value = k
        Form89.DataGridView1.Rows(24).Cells(2).Value = Int((10000 * k) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(24).Cells(3).Value = antalet_kombinationer_grundram - k
        Form89.DataGridView1.Rows(24).Cells(4).Value = Int((10000 * (antalet_kombinationer_grundram - k)) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(24).Cells(5).Value = Int(10000 * (k / antalet_kombinationer_grundram_fast)) / 100

        antalet_kombinationer_grundram = k
        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Keeps a row when its number of runs of exactly two 1s is flagged in
    ''' antalettor_dubletter_grundram, with results on row 17. It uses the same dash padding as the
    ''' triple filters, so a run of three 1s is not counted, because "-111-" does not contain
    ''' "-11-".
    ''' </summary>
    Sub Filtrera_antal_ettor_dubletter_grundram()

        '--- filtrera antalet tjocka två ettor i följd
        Dim j As Single
        Dim k As Single
        Dim textrad As String
        Dim n0 As Byte

        For j = 1 To antalet_kombinationer_grundram

            textrad = "-" & filtreradenkelrad(CInt(j)) & "-"
            StrRep("2", "-", textrad)
            StrRep("3", "-", textrad)
            StrRep("4", "-", textrad)

            ' For example, "11233" becomes "-11----" and counts one pair.
            n0 = StrCount(textrad, "-11-")

            '--- spara värden 
            If antalettor_dubletter_grundram(n0) Then
                k = k + 1
                filtreradenkelrad(CInt(k)) = filtreradenkelrad(CInt(j))
            End If
        Next j

        '--- spara värden 

        DataGridView1.Rows(17).Cells(1).Value = k
        DataGridView1.Rows(17).Cells(2).Value = Int((10000 * k) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(17).Cells(3).Value = antalet_kombinationer_grundram - k
        DataGridView1.Rows(17).Cells(4).Value = Int((10000 * (antalet_kombinationer_grundram - k)) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(17).Cells(5).Value = Int(10000 * (k / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(17).Cells(1).Value = k
        Form89.DataGridView1.Rows(17).Cells(2).Value = Int((10000 * k) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(17).Cells(3).Value = antalet_kombinationer_grundram - k
        Form89.DataGridView1.Rows(17).Cells(4).Value = Int((10000 * (antalet_kombinationer_grundram - k)) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(17).Cells(5).Value = Int(10000 * (k / antalet_kombinationer_grundram_fast)) / 100

        antalet_kombinationer_grundram = k
        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Same pair count as the 1s filter but for code 2, with results on row 18.
    ''' </summary>
    Sub Filtrera_antal_kryss_dubletter_grundram()

        Dim j As Single
        Dim k As Single
        Dim textrad As String
        Dim n0 As Byte

        For j = 1 To antalet_kombinationer_grundram

            textrad = "-" & filtreradenkelrad(CInt(j)) & "-"
            StrRep("1", "-", textrad)
            StrRep("3", "-", textrad)
            StrRep("4", "-", textrad)

            ' Only 2s survive the replacements, so "12213" becomes "--22---" and counts one pair.
            n0 = StrCount(textrad, "-22-")

            '--- spara värden 
            If antalkryss_dubletter_grundram(n0) Then
                k = k + 1
                filtreradenkelrad(CInt(k)) = filtreradenkelrad(CInt(j))
            End If
        Next j

        '--- spara värden 

        DataGridView1.Rows(18).Cells(1).Value = k
        DataGridView1.Rows(18).Cells(2).Value = Int((10000 * k) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(18).Cells(3).Value = antalet_kombinationer_grundram - k
        DataGridView1.Rows(18).Cells(4).Value = Int((10000 * (antalet_kombinationer_grundram - k)) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(18).Cells(5).Value = Int(10000 * (k / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(18).Cells(1).Value = k
        Form89.DataGridView1.Rows(18).Cells(2).Value = Int((10000 * k) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(18).Cells(3).Value = antalet_kombinationer_grundram - k
        Form89.DataGridView1.Rows(18).Cells(4).Value = Int((10000 * (antalet_kombinationer_grundram - k)) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(18).Cells(5).Value = Int(10000 * (k / antalet_kombinationer_grundram_fast)) / 100

        ' From here on, later filters see only the rows kept by this pair filter.
        antalet_kombinationer_grundram = k
        My.Application.DoEvents()

    End Sub
#End Region

End Class
