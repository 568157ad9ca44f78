Imports System.Net.Mail
Imports System.Security.Cryptography
Imports System.Data.OleDb
Imports System.Math

Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps only the coupon rows whose number of hit runs is allowed by column 7 of the limit
    ''' tables. For each sign at each position, the sign's entry
    ''' antal_Etecken_uppkomst_tabell_grundram(rad, sign, 7) is looked up in
    ''' antal_Etecken_uppkomst_grundram(…, 7), and True there is a hit. dd counts the separate runs
    ''' of consecutive hits. Kept rows are compacted to the front of filtreradenkelrad and
    ''' antalet_kombinationer_grundram shrinks to their count, so filters called after this one scan
    ''' only survivors.
    ''' </summary>
    Public Sub Filtrera_antal_uppkomster_grundram_g()

        Dim radrad_A, radrad_B As Single
        Dim dd As Byte
        ' uppkomst is True when the previous scored position was not a hit, so the next hit opens
        ' a new run and adds one to dd. A hit sets it False, so the rest of that run adds nothing.
        Dim uppkomst As Boolean

        Dim x As Single

        x = 0

        For D = 1 To antalet_kombinationer_grundram
            '---------------------------------------------------
            dd = 0
            ' Reset for every row so that the first hit of each row always counts as a new run.
            uppkomst = True

            ' A position past the end of the row string gives an empty Mid result. Like any
            ' character other than 1, 2 or 3, it changes neither dd nor uppkomst, so a run carries
            ' across it.
            For rad = 1 To spelobjekt
                '-------------------
                If Mid(filtreradenkelrad(D), rad, 1) = "1" Then
                    If antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(rad, 1, 7), 7) = True Then
                        ' Only the first hit of a run counts. Signs scoring hit, hit, miss, hit
                        ' leave dd at 1, 1, 1 and then 2.
                        If uppkomst Then dd = dd + 1
                        uppkomst = False
                    Else
                        uppkomst = True
                    End If
                End If

                If Mid(filtreradenkelrad(D), rad, 1) = "2" Then
                    If antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(rad, 2, 7), 7) = True Then
                        If uppkomst Then dd = dd + 1
                        uppkomst = False
                    Else
                        uppkomst = True
                    End If
                End If

                If Mid(filtreradenkelrad(D), rad, 1) = "3" Then
                    If antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(rad, 3, 7), 7) = True Then
                        If uppkomst Then dd = dd + 1
                        uppkomst = False
                    Else
                        uppkomst = True
                    End If
                End If
                '-------------------
            Next rad


            ' Lets the form process pending events after every row so the window stays responsive
            ' during long scans. Any handler that runs here sees filtreradenkelrad partly
            ' compacted.
            My.Application.DoEvents()

            ' antal_Etecken_uppkomst_tal_grundram(dd, 7) is True for run counts that pass. x never
            ' exceeds D, so writing slot x only overwrites a row already read, and kept rows keep
            ' their order.
            If antal_Etecken_uppkomst_tal_grundram(dd, 7) = True Then
                x = x + 1
                filtreradenkelrad(x) = filtreradenkelrad(D)
            End If
        Next D

        DataGridView1.Rows(120).Cells(1).Value = x
        ' Percentages are truncated, not rounded, to two decimals. With 2000 rows in and 733 kept,
        ' 10000 * 733 / 2000 = 3665, and dividing by 100 shows 36.65.
        DataGridView1.Rows(120).Cells(2).Value = Int(10000 * x / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(120).Cells(3).Value = antalet_kombinationer_grundram - x
        DataGridView1.Rows(120).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - x) / antalet_kombinationer_grundram) / 100
        ' Cell 5 divides by antalet_kombinationer_grundram_fast instead of the current count, so
        ' it shows what remains relative to that fixed total across the whole chain of filters.
        DataGridView1.Rows(120).Cells(5).Value = Int(10000 * (x / antalet_kombinationer_grundram_fast)) / 100

        ' Form89's grid mirrors row 120 of this form's grid value for value.
        Form89.DataGridView1.Rows(120).Cells(1).Value = x
        Form89.DataGridView1.Rows(120).Cells(2).Value = Int(10000 * x / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(120).Cells(3).Value = antalet_kombinationer_grundram - x
        Form89.DataGridView1.Rows(120).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - x) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(120).Cells(5).Value = Int(10000 * (x / antalet_kombinationer_grundram_fast)) / 100

        ' Must stay after the grid writes, because cells 2 to 4 divide by the count from before
        ' filtering. Slots past x in filtreradenkelrad still hold old rows and are ignored only
        ' because later loops stop at this count.
        antalet_kombinationer_grundram = x
        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Same run-count filter as Filtrera_antal_uppkomster_grundram_g. It is scored with column 8 of
    ''' antal_Etecken_uppkomst_tabell_grundram, antal_Etecken_uppkomst_grundram and
    ''' antal_Etecken_uppkomst_tal_grundram, and reported in row 121 of both grids.
    ''' </summary>
    Public Sub Filtrera_antal_uppkomster_grundram_h()

        Dim radrad_A, radrad_B As Single
        Dim dd As Byte
        Dim uppkomst As Boolean

        Dim x As Single

        x = 0

        For D = 1 To antalet_kombinationer_grundram
            '---------------------------------------------------
            dd = 0
            uppkomst = True

            For rad = 1 To spelobjekt
                '-------------------
                If Mid(filtreradenkelrad(D), rad, 1) = "1" Then
                    If antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(rad, 1, 8), 8) = True Then
                        If uppkomst Then dd = dd + 1
                        uppkomst = False
                    Else
                        uppkomst = True
                    End If
                End If

                If Mid(filtreradenkelrad(D), rad, 1) = "2" Then
                    If antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(rad, 2, 8), 8) = True Then
                        If uppkomst Then dd = dd + 1
                        uppkomst = False
                    Else
                        uppkomst = True
                    End If
                End If

                If Mid(filtreradenkelrad(D), rad, 1) = "3" Then
                    If antal_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_tabell_grundram(rad, 3, 8), 8) = True Then
                        If uppkomst Then dd = dd + 1
                        uppkomst = False
                    Else
                        uppkomst = True
                    End If
                End If
                '-------------------
            Next rad


            My.Application.DoEvents()

            ' Column 8 of the pass table decides, and kept rows are compacted in place in their
            ' original order.
            If antal_Etecken_uppkomst_tal_grundram(dd, 8) = True Then
                x = x + 1
                filtreradenkelrad(x) = filtreradenkelrad(D)
            End If
        Next D

        DataGridView1.Rows(121).Cells(1).Value = x
        DataGridView1.Rows(121).Cells(2).Value = Int(10000 * x / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(121).Cells(3).Value = antalet_kombinationer_grundram - x
        DataGridView1.Rows(121).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - x) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(121).Cells(5).Value = Int(10000 * (x / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(121).Cells(1).Value = x
        Form89.DataGridView1.Rows(121).Cells(2).Value = Int(10000 * x / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(121).Cells(3).Value = antalet_kombinationer_grundram - x
        Form89.DataGridView1.Rows(121).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - x) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(121).Cells(5).Value = Int(10000 * (x / antalet_kombinationer_grundram_fast)) / 100

        ' Shrinks the working count to the survivors; the grid lines above rely on still seeing
        ' the old count.
        antalet_kombinationer_grundram = x
        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Keeps only the rows whose count of two-way pattern matches is allowed by layer 1 of the
    ''' inverse-type tables. Each row becomes a dash-separated string of table values, one per
    ''' scored position. Each stored layer-1 pattern counts when it occurs in that string both as
    ''' written and with its characters reversed. The count xxx is checked in
    ''' antal_etabell_inverstyper_grundram(xxx, 1), and survivors are compacted and reported as in
    ''' the run-count filters, here in grid row 98.
    ''' </summary>
    Public Sub Filtrera_etecken_poang_inverstyp_a()

        Dim radrad_A, radrad_B, x_start As Single
        Dim xx As Object
        Dim x, y As Single
        Dim D As Single
        Dim xxx As Byte
        Dim zzzzzz, sst As String

        x = 0
        For D = 1 To antalet_kombinationer_grundram
            '---------------------------------------------------

            '----------
            sst = ""
            '----------

            For rad = 1 To spelobjekt
                '-------------------
                If Mid(filtreradenkelrad(D), rad, 1) = "1" Then sst = sst + "-" + CStr(antal_Etecken_inverstyp_tabell_grundram(rad, 1, 1))
                ' Each scored position adds "-" and its value from
                ' antal_Etecken_inverstyp_tabell_grundram, so positions holding 2 and 1 with
                ' values 4 and 7 give "-4-7". Positions with other characters add nothing.
                If Mid(filtreradenkelrad(D), rad, 1) = "2" Then sst = sst + "-" + CStr(antal_Etecken_inverstyp_tabell_grundram(rad, 2, 1))
                If Mid(filtreradenkelrad(D), rad, 1) = "3" Then sst = sst + "-" + CStr(antal_Etecken_inverstyp_tabell_grundram(rad, 3, 1))
                '-------------------
            Next rad

            xxx = 0
            ' The padding lets a pattern that expects a dash before the first value or after the
            ' last one still match. For values 4 and 7 the string becomes "----4-7---".
            sst = "---" + sst + "---"

            ' Layer 1 holds antal_etabell_inverstyp_grundram(1) patterns in
            ' einversetyp_etabell_grundram(zz, 1). With zero patterns, xxx stays 0 and entry 0 of
            ' the pass table decides every row.
            For zz = 1 To antal_etabell_inverstyp_grundram(1)
                '-------------------

                zzzzzz = "*" + einversetyp_etabell_grundram(zz, 1) + "*"
                ' The surrounding asterisks make Like test whether the pattern occurs anywhere in
                ' the string. Characters such as ?, # and [ inside a stored pattern act as Like
                ' wildcards, not literal characters.
                If sst Like zzzzzz Then
                    xx = zzzzzz
                    ' Builds the reversed pattern in xx, a same-length copy of zzzzzz, by putting
                    ' the character from position Len - y + 1 into position y. "*4-17*" becomes
                    ' "*71-4*", so multi-digit values are reversed digit by digit too.
                    For y = Len(zzzzzz) To 1 Step -1
                        Mid$(xx, y, 1) = Mid(zzzzzz, Len(zzzzzz) - y + 1, 1)
                    Next y

                    ' Like and = share precedence and bind left to right, so this reads (sst Like
                    ' xx) = True. A pattern counts only when both it and its reverse occur. For
                    ' example, "*4-7*" on "----4-7-4---" counts, since "*7-4*" matches too.
                    If sst Like xx = True Then xxx = xxx + 1
                End If

                '-------------------
            Next zz

            ' xxx is a Byte, and antal_etabell_inverstyper_grundram(xxx, 1) is True for the match
            ' counts that pass.
            If antal_etabell_inverstyper_grundram(xxx, 1) Then
                x = x + 1
                ' x never passes D, so this compaction overwrites only rows already scored.
                filtreradenkelrad(x) = filtreradenkelrad(D)
            End If
        Next D
        '------------------------------------------------------------------------------------

        DataGridView1.Rows(98).Cells(1).Value = x
        ' Same truncated percentages as the run-count filters, computed against the count from
        ' before this filter.
        DataGridView1.Rows(98).Cells(2).Value = Int(10000 * x / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(98).Cells(3).Value = antalet_kombinationer_grundram - x
        DataGridView1.Rows(98).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - x) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(98).Cells(5).Value = Int(10000 * (x / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(98).Cells(1).Value = x
        Form89.DataGridView1.Rows(98).Cells(2).Value = Int(10000 * x / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(98).Cells(3).Value = antalet_kombinationer_grundram - x
        Form89.DataGridView1.Rows(98).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - x) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(98).Cells(5).Value = Int(10000 * (x / antalet_kombinationer_grundram_fast)) / 100

        ' Later filters see only the survivors from here on; the grid values above must be written
        ' first.
        antalet_kombinationer_grundram = x
        '------------------------

        ' Events are handled only once the whole scan is done, since the loop itself never yields.
        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Same two-way pattern filter as Filtrera_etecken_poang_inverstyp_a, using layer 2 of every
    ''' inverse-type table and grid row 99.
    ''' </summary>
    Public Sub Filtrera_etecken_poang_inverstyp_b()

        Dim radrad_A, radrad_B, x_start As Single
        Dim xx As Object
        Dim x, y As Single
        Dim D As Single
        Dim xxx As Byte
        Dim zzzzzz, sst As String

        x = 0
        For D = 1 To antalet_kombinationer_grundram
            '---------------------------------------------------

            '----------
            sst = ""
            '----------

            For rad = 1 To spelobjekt
                '-------------------
                If Mid(filtreradenkelrad(D), rad, 1) = "1" Then sst = sst + "-" + CStr(antal_Etecken_inverstyp_tabell_grundram(rad, 1, 2))
                ' sst starts empty here, so after the padding below, values 4 and 7 give
                ' "----4-7---", with four dashes before the first value as in the other layers.
                ' Because patterns are wrapped in asterisks, a match may start anywhere in the
                ' string.
                If Mid(filtreradenkelrad(D), rad, 1) = "2" Then sst = sst + "-" + CStr(antal_Etecken_inverstyp_tabell_grundram(rad, 2, 2))
                If Mid(filtreradenkelrad(D), rad, 1) = "3" Then sst = sst + "-" + CStr(antal_Etecken_inverstyp_tabell_grundram(rad, 3, 2))
                '-------------------
            Next rad

            xxx = 0
            sst = "---" + sst + "---"

            For zz = 1 To antal_etabell_inverstyp_grundram(2)
                '-------------------

                zzzzzz = "*" + einversetyp_etabell_grundram(zz, 2) + "*"
                ' Counted only if the reversed pattern also occurs, exactly as in the layer-1
                ' filter.
                If sst Like zzzzzz Then
                    xx = zzzzzz
                    For y = Len(zzzzzz) To 1 Step -1
                        Mid$(xx, y, 1) = Mid(zzzzzz, Len(zzzzzz) - y + 1, 1)
                    Next y

                    If sst Like xx = True Then xxx = xxx + 1
                End If

                '-------------------
            Next zz

            ' Layer 2 of antal_etabell_inverstyper_grundram decides which match counts pass.
            If antal_etabell_inverstyper_grundram(xxx, 2) Then
                x = x + 1
                filtreradenkelrad(x) = filtreradenkelrad(D)
            End If
        Next D
        '------------------------------------------------------------------------------------

        DataGridView1.Rows(99).Cells(1).Value = x
        DataGridView1.Rows(99).Cells(2).Value = Int(10000 * x / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(99).Cells(3).Value = antalet_kombinationer_grundram - x
        DataGridView1.Rows(99).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - x) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(99).Cells(5).Value = Int(10000 * (x / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(99).Cells(1).Value = x
        Form89.DataGridView1.Rows(99).Cells(2).Value = Int(10000 * x / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(99).Cells(3).Value = antalet_kombinationer_grundram - x
        Form89.DataGridView1.Rows(99).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - x) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(99).Cells(5).Value = Int(10000 * (x / antalet_kombinationer_grundram_fast)) / 100

        ' Shrinks the working count after row 99 of both grids has been filled from the old count.
        antalet_kombinationer_grundram = x
        '------------------------


        ' Pending events are processed once, after the scan.
        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Same two-way pattern filter as Filtrera_etecken_poang_inverstyp_a, using layer 3 of every
    ''' inverse-type table and grid row 100.
    ''' </summary>
    Public Sub Filtrera_etecken_poang_inverstyp_c()

        Dim radrad_A, radrad_B, x_start As Single
        Dim xx As Object
        Dim x, y As Single
        Dim D As Single
        Dim xxx As Byte
        Dim zzzzzz, sst As String

        x = 0
        For D = 1 To antalet_kombinationer_grundram
            '---------------------------------------------------

            '----------
            sst = ""
            '----------

            For rad = 1 To spelobjekt
                '-------------------
                If Mid(filtreradenkelrad(D), rad, 1) = "1" Then sst = sst + "-" + CStr(antal_Etecken_inverstyp_tabell_grundram(rad, 1, 3))
                If Mid(filtreradenkelrad(D), rad, 1) = "2" Then sst = sst + "-" + CStr(antal_Etecken_inverstyp_tabell_grundram(rad, 2, 3))
                If Mid(filtreradenkelrad(D), rad, 1) = "3" Then sst = sst + "-" + CStr(antal_Etecken_inverstyp_tabell_grundram(rad, 3, 3))
                '-------------------
            Next rad

            xxx = 0
            ' Padding gives the four-dash prefix and three-dash suffix seen in the layer-1 filter.
            sst = "---" + sst + "---"

            For zz = 1 To antal_etabell_inverstyp_grundram(3)
                '-------------------

                zzzzzz = "*" + einversetyp_etabell_grundram(zz, 3) + "*"
                If sst Like zzzzzz Then
                    xx = zzzzzz
                    For y = Len(zzzzzz) To 1 Step -1
                        Mid$(xx, y, 1) = Mid(zzzzzz, Len(zzzzzz) - y + 1, 1)
                    Next y

                    ' Both the pattern and its character-reversed form must occur for xxx to grow.
                    If sst Like xx = True Then xxx = xxx + 1
                End If

                '-------------------
            Next zz

            ' Layer 3 of antal_etabell_inverstyper_grundram decides which match counts pass.
            If antal_etabell_inverstyper_grundram(xxx, 3) Then
                x = x + 1
                filtreradenkelrad(x) = filtreradenkelrad(D)
            End If
        Next D
        '------------------------------------------------------------------------------------

        DataGridView1.Rows(100).Cells(1).Value = x
        DataGridView1.Rows(100).Cells(2).Value = Int(10000 * x / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(100).Cells(3).Value = antalet_kombinationer_grundram - x
        DataGridView1.Rows(100).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - x) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(100).Cells(5).Value = Int(10000 * (x / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(100).Cells(1).Value = x
        Form89.DataGridView1.Rows(100).Cells(2).Value = Int(10000 * x / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(100).Cells(3).Value = antalet_kombinationer_grundram - x
        Form89.DataGridView1.Rows(100).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - x) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(100).Cells(5).Value = Int(10000 * (x / antalet_kombinationer_grundram_fast)) / 100

        ' Later filters scan only the rows kept here.
        antalet_kombinationer_grundram = x
        '------------------------


        My.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Same two-way pattern filter as Filtrera_etecken_poang_inverstyp_a, using layer 4 of every
    ''' inverse-type table and grid row 101.
    ''' </summary>
    Public Sub Filtrera_etecken_poang_inverstyp_d()

        Dim radrad_A, radrad_B, x_start As Single
        Dim xx As Object
        Dim x, y As Single
        Dim D As Single
        Dim xxx As Byte
        Dim zzzzzz, sst As String

        x = 0
        For D = 1 To antalet_kombinationer_grundram
            '---------------------------------------------------

            '----------
            sst = ""
            '----------

            For rad = 1 To spelobjekt
                '-------------------
                If Mid(filtreradenkelrad(D), rad, 1) = "1" Then sst = sst + "-" + CStr(antal_Etecken_inverstyp_tabell_grundram(rad, 1, 4))
                If Mid(filtreradenkelrad(D), rad, 1) = "2" Then sst = sst + "-" + CStr(antal_Etecken_inverstyp_tabell_grundram(rad, 2, 4))
                If Mid(filtreradenkelrad(D), rad, 1) = "3" Then sst = sst + "-" + CStr(antal_Etecken_inverstyp_tabell_grundram(rad, 3, 4))
                '-------------------
            Next rad

            xxx = 0
            ' Padding gives the four-dash prefix and three-dash suffix seen in the layer-1 filter.
            sst = "---" + sst + "---"

            For zz = 1 To antal_etabell_inverstyp_grundram(4)
                '-------------------

                zzzzzz = "*" + einversetyp_etabell_grundram(zz, 4) + "*"
                If sst Like zzzzzz Then
                    xx = zzzzzz
                    For y = Len(zzzzzz) To 1 Step -1
                        Mid$(xx, y, 1) = Mid(zzzzzz, Len(zzzzzz) - y + 1, 1)
                    Next y

                    ' Both the pattern and its character-reversed form must occur for xxx to grow.
                    If sst Like xx = True Then xxx = xxx + 1
                End If

                '-------------------
            Next zz

            ' Layer 4 of antal_etabell_inverstyper_grundram decides which match counts pass.
            If antal_etabell_inverstyper_grundram(xxx, 4) Then
                x = x + 1
                filtreradenkelrad(x) = filtreradenkelrad(D)
            End If
        Next D
        '------------------------------------------------------------------------------------

        DataGridView1.Rows(101).Cells(1).Value = x
        DataGridView1.Rows(101).Cells(2).Value = Int(10000 * x / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(101).Cells(3).Value = antalet_kombinationer_grundram - x
        DataGridView1.Rows(101).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - x) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(101).Cells(5).Value = Int(10000 * (x / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(101).Cells(1).Value = x
        Form89.DataGridView1.Rows(101).Cells(2).Value = Int(10000 * x / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(101).Cells(3).Value = antalet_kombinationer_grundram - x
        Form89.DataGridView1.Rows(101).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - x) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(101).Cells(5).Value = Int(10000 * (x / antalet_kombinationer_grundram_fast)) / 100

        ' Must follow the grid writes, which divide by the count from before this filter.
        antalet_kombinationer_grundram = x
        '------------------------


        ' Pending events are processed once, after the scan.
        My.Application.DoEvents()

    End Sub


End Class
