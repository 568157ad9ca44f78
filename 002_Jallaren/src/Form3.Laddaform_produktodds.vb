Imports System.Data.SqlClient
Imports System.Resources
Imports Newtonsoft.Json

Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' For every filter whose column 151 is positive, enumerates all outcome combinations its
    ''' system covers and multiplies the Odds value of each chosen outcome. It then sorts those
    ''' products and sets produkt_min_filtrering_odds, and unless egna_odds is set
    ''' produkt_max_filtrering_odds, from the percentages already held in the matching Numeric
    ''' arrays. The shared sorterad_summa_produkt buffer is overwritten for each filter in turn.
    ''' </summary>
    Public Sub LADDAFORM92()
        Dim filtrerings_summa As Long
        Dim glob_forvantning As Long

        ' Per-row bounds for the 13 nested loops: start, end and step of the outcome index visited
        ' in that row. The value 4 means a single pass that contributes a factor of 1.
        Dim rad_start(14) As Byte
        Dim rad_slut(14) As Byte
        Dim rad_steg(14) As Byte

        Dim rad01_3 As Byte
        Dim rad02_3 As Byte
        Dim rad03_3 As Byte
        Dim rad04_3 As Byte
        Dim rad05_3 As Byte
        Dim rad06_3 As Byte
        Dim rad07_3 As Byte
        Dim rad08_3 As Byte
        Dim rad09_3 As Byte
        Dim rad10_3 As Byte
        Dim rad11_3 As Byte
        Dim rad12_3 As Byte
        Dim rad13_3 As Byte

        Dim rad_tot As Byte

        Dim produktmin As Long
        Dim produktmax As Long

        ' Holds one product per combination. 3^13 = 1594323 is the most combinations a fully
        ' covered 13-row system can produce, so the array is sized just above that.
        Dim total_Prod(1594334) As Single

        Dim kolumn_forvantning(13) As Byte
        Dim getAntal(14, 4) As Single
        Dim snitt_forvantning As Single
        Dim forvantning_procent(13) As Single
        Dim procent As Single
        ' Shows the progress label. From the next statement on, runtime errors are skipped and
        ' execution continues with the following statement, so a failing step does not stop the
        ' remaining filters.
        On Error GoTo ErrorHandler
        Form71.Label2.Visible = True
        On Error Resume Next

        For w = 1 To 250

            ' Only filters with a positive value in column 151 are computed; all others keep their
            ' stored limits untouched.
            If utgangsfilter(w, 151) > 0 Then

                ' Resets both buffers for all 1594323 slots. The large value left in unused slots
                ' makes them sort after every real product, so after sorting the real products
                ' collect at the low end of the array.
                For t = 1 To 1594323
                    sorterad_summa_produkt(t) = 999999999999999999
                    total_Prod(t) = 0
                Next
                produktmin = 10000000000000000

                produktmax = 1
                snitt_forvantning = 0
                ' Defaults every row, including rows beyond spelobjekt, to the single pass at
                ' index 4, so unplayed rows add a factor of 1 to each product.
                For QQ = 1 To 14
                    rad_start(QQ) = 4 : rad_slut(QQ) = 4 : rad_steg(QQ) = 1
                Next

                ' Builds a 3-bit mask per row from the three outcome flags (outcome 1 = 1, outcome
                ' 2 = 2, outcome 3 = 4) and maps it to a loop range that visits exactly the
                ' covered outcomes.
                For m = 1 To spelobjekt
                    rad_tot = 0
                    If utgangssystem(w, m, 1) = True Then rad_tot += 1
                    If utgangssystem(w, m, 2) = True Then rad_tot += 2
                    If utgangssystem(w, m, 3) = True Then rad_tot += 4

                    rad_start(m) = 4 : rad_slut(m) = 4 : rad_steg(m) = 1

                    ' Masks covering adjacent outcomes use step 1, and a single outcome runs from
                    ' that index to itself once. Mask 0 keeps the 4-to-4 pass, so a row with no
                    ' outcome marked counts as a factor of 1 rather than producing zero
                    ' combinations.
                    If rad_tot = 1 Then rad_start(m) = 1 : rad_slut(m) = 1 : rad_steg(m) = 1
                    If rad_tot = 2 Then rad_start(m) = 2 : rad_slut(m) = 2 : rad_steg(m) = 2
                    If rad_tot = 3 Then rad_start(m) = 1 : rad_slut(m) = 2 : rad_steg(m) = 1
                    If rad_tot = 4 Then rad_start(m) = 3 : rad_slut(m) = 3 : rad_steg(m) = 1
                    ' Mask 5 (outcomes 1 and 3) is not contiguous. It therefore runs from 1 to 3
                    ' with step 2, visiting 1 and then 3 and skipping 2.
                    If rad_tot = 5 Then rad_start(m) = 1 : rad_slut(m) = 3 : rad_steg(m) = 2
                    If rad_tot = 6 Then rad_start(m) = 2 : rad_slut(m) = 3 : rad_steg(m) = 1
                    If rad_tot = 7 Then rad_start(m) = 1 : rad_slut(m) = 3 : rad_steg(m) = 1

                Next m

                ' procent counts the combinations visited and doubles as the 1-based write
                ' position in both buffers.
                procent = 0
                For a = 1 To 13
                    forvantning_procent(a) = 1

                Next

                ' Lets the form process pending messages so the label repaints before the long
                ' enumeration begins.
                My.Application.DoEvents()

                ' Thirteen nested loops walk the Cartesian product of each row's range. For
                ' example, two rows with two outcomes each and the rest single give 2 × 2 = 4
                ' combinations, so procent ends at 4.
                For rad01_3 = rad_start(1) To rad_slut(1) Step rad_steg(1)
                    For rad02_3 = rad_start(2) To rad_slut(2) Step rad_steg(2)


                        For rad03_3 = rad_start(3) To rad_slut(3) Step rad_steg(3)

                            For rad04_3 = rad_start(4) To rad_slut(4) Step rad_steg(4)

                                For rad05_3 = rad_start(5) To rad_slut(5) Step rad_steg(5)

                                    For rad06_3 = rad_start(6) To rad_slut(6) Step rad_steg(6)

                                        For rad07_3 = rad_start(7) To rad_slut(7) Step rad_steg(7)

                                            For rad08_3 = rad_start(8) To rad_slut(8) Step rad_steg(8)

                                                For rad09_3 = rad_start(9) To rad_slut(9) Step rad_steg(9)

                                                    For rad10_3 = rad_start(10) To rad_slut(10) Step rad_steg(10)

                                                        For rad11_3 = rad_start(11) To rad_slut(11) Step rad_steg(11)

                                                            For rad12_3 = rad_start(12) To rad_slut(12) Step rad_steg(12)

                                                                For rad13_3 = rad_start(13) To rad_slut(13) Step rad_steg(13)


                                                                    procent += 1


                                                                    ' Each row contributes the Odds value for its chosen
                                                                    ' outcome, or 1 when the index is 4 (row not played
                                                                    ' or beyond spelobjekt).
                                                                    If rad01_3 < 4 Then forvantning_procent(1) = Odds(1, rad01_3) Else forvantning_procent(1) = 1
                                                                    If rad02_3 < 4 Then forvantning_procent(2) = Odds(2, rad02_3) Else forvantning_procent(2) = 1
                                                                    If rad03_3 < 4 Then forvantning_procent(3) = Odds(3, rad03_3) Else forvantning_procent(3) = 1
                                                                    If rad04_3 < 4 Then forvantning_procent(4) = Odds(4, rad04_3) Else forvantning_procent(4) = 1
                                                                    If rad05_3 < 4 Then forvantning_procent(5) = Odds(5, rad05_3) Else forvantning_procent(5) = 1
                                                                    If rad06_3 < 4 Then forvantning_procent(6) = Odds(6, rad06_3) Else forvantning_procent(6) = 1
                                                                    If rad07_3 < 4 Then forvantning_procent(7) = Odds(7, rad07_3) Else forvantning_procent(7) = 1
                                                                    If rad08_3 < 4 Then forvantning_procent(8) = Odds(8, rad08_3) Else forvantning_procent(8) = 1
                                                                    If rad09_3 < 4 Then forvantning_procent(9) = Odds(9, rad09_3) Else forvantning_procent(9) = 1
                                                                    If rad10_3 < 4 Then forvantning_procent(10) = Odds(10, rad10_3) Else forvantning_procent(10) = 1
                                                                    If rad11_3 < 4 Then forvantning_procent(11) = Odds(11, rad11_3) Else forvantning_procent(11) = 1
                                                                    If rad12_3 < 4 Then forvantning_procent(12) = Odds(12, rad12_3) Else forvantning_procent(12) = 1
                                                                    If rad13_3 < 4 Then forvantning_procent(13) = Odds(13, rad13_3) Else forvantning_procent(13) = 1



                                                                    ' The product of the 13 factors is the combination's
                                                                    ' value. With Odds 2.0 and 3.5 in two played rows
                                                                    ' and 1 everywhere else, the product is 7.0.
                                                                    total_Prod(procent) = forvantning_procent(1) * forvantning_procent(2) * forvantning_procent(3) * forvantning_procent(4) * forvantning_procent(5) * forvantning_procent(6) * forvantning_procent(7) * forvantning_procent(8) * forvantning_procent(9) * forvantning_procent(10) * forvantning_procent(11) * forvantning_procent(12) * forvantning_procent(13)

                                                                    glob_forvantning = glob_forvantning + total_Prod(procent)

                                                                    ' The same product goes into the shared buffer,
                                                                    ' which is sorted afterwards so percentiles can be
                                                                    ' read from it.
                                                                    sorterad_summa_produkt(procent) = forvantning_procent(1) * forvantning_procent(2) * forvantning_procent(3) * forvantning_procent(4) * forvantning_procent(5) * forvantning_procent(6) * forvantning_procent(7) * forvantning_procent(8) * forvantning_procent(9) * forvantning_procent(10) * forvantning_procent(11) * forvantning_procent(12) * forvantning_procent(13)

                                                                    snitt_forvantning = snitt_forvantning + (((total_Prod(procent)) - filtrerings_summa) ^ 2)

                                                                    ' Running minimum and maximum are kept in Long
                                                                    ' variables, so fractional products are rounded to
                                                                    ' whole numbers on assignment.
                                                                    If sorterad_summa_produkt(procent) < produktmin Then produktmin = sorterad_summa_produkt(procent)
                                                                    If sorterad_summa_produkt(procent) > produktmax Then produktmax = sorterad_summa_produkt(procent)


                                                                Next rad13_3
                                                            Next rad12_3
                                                        Next rad11_3
                                                    Next rad10_3
                                                Next rad09_3
                                            Next rad08_3
                                        Next rad07_3
                                    Next rad06_3
                                Next rad05_3
                            Next rad04_3
                        Next rad03_3
                    Next rad02_3
                Next rad01_3

                My.Application.DoEvents()

                ' Sorts the whole buffer in ascending order. The sentinel-filled slots end up
                ' after the real products, so the products in positions up to procent are in rank
                ' order.
                System.Array.Sort(sorterad_summa_produkt)

                ' Reads the product at the given percentile. The value percentage / 100 × procent
                ' is converted to an index by rounding to the nearest whole number: 25 % of 4
                ' combinations reads index 1, and 100 % reads index 4.
                produkt_min_filtrering_odds(w) = sorterad_summa_produkt(produkt_min_Numeric_filtrering_odds(w) / 100 * procent)
                ' When egna_odds is set for the filter, its maximum keeps its current value;
                ' otherwise the maximum is recomputed from the percentile.
                If egna_odds(w) = False Then
                    ' Adds 1 to the product found at the upper percentile, so the stored maximum
                    ' lies one unit above that combination's value.
                    produkt_max_filtrering_odds(w) = sorterad_summa_produkt(produkt_max_Numeric_filtrering_odds(w) / 100 * procent) + 1
                    produkt_min_Numeric_filtrering_odds(w) = produkt_min_Numeric_filtrering_odds(w)
                    produkt_max_Numeric_filtrering_odds(w) = produkt_max_Numeric_filtrering_odds(w)
                End If


            End If 'if angiven nr > 0

        Next w ' filternummer

        ' Hides the progress label once all 250 filters have been processed.
        Form71.Label2.Visible = False
' Reached by normal fall-through after the loop, or by an error raised while the label was being
' shown; in either case the sub simply ends here.
ErrorHandler: 'Error has occured.
    End Sub

    ''' <summary>
    ''' Runs the same enumeration as LADDAFORM92, but for filters whose column 149 is positive. Each
    ''' outcome factor comes from TTT rather than Odds. The percentiles set produkt_min_filtrering
    ''' and produkt_max_filtrering, with no egna_odds check and no +1 on the maximum.
    ''' </summary>
    Public Sub LADDAFORM93()
        Dim filtrerings_summa As Long
        Dim glob_forvantning As Long

        Dim rad_start(14) As Byte
        Dim rad_slut(14) As Byte
        Dim rad_steg(14) As Byte

        Dim rad01_3 As Byte
        Dim rad02_3 As Byte
        Dim rad03_3 As Byte
        Dim rad04_3 As Byte
        Dim rad05_3 As Byte
        Dim rad06_3 As Byte
        Dim rad07_3 As Byte
        Dim rad08_3 As Byte
        Dim rad09_3 As Byte
        Dim rad10_3 As Byte
        Dim rad11_3 As Byte
        Dim rad12_3 As Byte
        Dim rad13_3 As Byte

        Dim rad_tot As Byte

        Dim m As Integer

        Dim produktmin As Long
        Dim produktmax As Long

        Dim total_Prod(1594334) As Single


        Dim kolumn_forvantning(13) As Byte
        Dim getAntal(14, 4) As Single
        Dim snitt_forvantning As Single
        Dim forvantning_procent(13) As Single
        Dim procent As Single
        ' The error handler stays active for the whole loop. Any runtime error jumps to
        ' ErrorHandler, which ends the sub without processing later filters and without hiding
        ' Label2.
        On Error GoTo ErrorHandler
        Form71.Label2.Visible = True

        For w = 1 To 250

            ' Only filters with a positive value in column 149 are recomputed here.
            If utgangsfilter(w, 149) > 0 Then

                ' Same reset as in LADDAFORM92: the sentinel in unused slots keeps them after the
                ' real products once the buffer is sorted.
                For t = 1 To 1594323
                    sorterad_summa_produkt(t) = 999999999999999999
                    total_Prod(t) = 0
                Next
                produktmin = 10000000000000000

                produktmax = 1
                snitt_forvantning = 0
                For QQ = 1 To 14
                    rad_start(QQ) = 4 : rad_slut(QQ) = 4 : rad_steg(QQ) = 1
                Next

                ' Same mask-to-range mapping as in LADDAFORM92. Masks 3, 6 and 7 run contiguous
                ' ranges, mask 5 steps from 1 to 3 by 2, and mask 0 keeps the factor-1 pass at
                ' index 4.
                For m = 1 To spelobjekt
                    rad_tot = 0
                    If utgangssystem(w, m, 1) = True Then rad_tot += 1
                    If utgangssystem(w, m, 2) = True Then rad_tot += 2
                    If utgangssystem(w, m, 3) = True Then rad_tot += 4

                    rad_start(m) = 4 : rad_slut(m) = 4 : rad_steg(m) = 1

                    If rad_tot = 1 Then rad_start(m) = 1 : rad_slut(m) = 1 : rad_steg(m) = 1
                    If rad_tot = 2 Then rad_start(m) = 2 : rad_slut(m) = 2 : rad_steg(m) = 2
                    If rad_tot = 3 Then rad_start(m) = 1 : rad_slut(m) = 2 : rad_steg(m) = 1
                    If rad_tot = 4 Then rad_start(m) = 3 : rad_slut(m) = 3 : rad_steg(m) = 1
                    If rad_tot = 5 Then rad_start(m) = 1 : rad_slut(m) = 3 : rad_steg(m) = 2
                    If rad_tot = 6 Then rad_start(m) = 2 : rad_slut(m) = 3 : rad_steg(m) = 1
                    If rad_tot = 7 Then rad_start(m) = 1 : rad_slut(m) = 3 : rad_steg(m) = 1

                Next m

                procent = 0
                For a = 1 To 13
                    forvantning_procent(a) = 1

                Next

                My.Application.DoEvents()

                ' Walks every covered combination; the product of the range lengths per row equals
                ' the final value of procent.
                For rad01_3 = rad_start(1) To rad_slut(1) Step rad_steg(1)
                    For rad02_3 = rad_start(2) To rad_slut(2) Step rad_steg(2)


                        For rad03_3 = rad_start(3) To rad_slut(3) Step rad_steg(3)

                            For rad04_3 = rad_start(4) To rad_slut(4) Step rad_steg(4)

                                For rad05_3 = rad_start(5) To rad_slut(5) Step rad_steg(5)

                                    For rad06_3 = rad_start(6) To rad_slut(6) Step rad_steg(6)

                                        For rad07_3 = rad_start(7) To rad_slut(7) Step rad_steg(7)

                                            For rad08_3 = rad_start(8) To rad_slut(8) Step rad_steg(8)

                                                For rad09_3 = rad_start(9) To rad_slut(9) Step rad_steg(9)

                                                    For rad10_3 = rad_start(10) To rad_slut(10) Step rad_steg(10)

                                                        For rad11_3 = rad_start(11) To rad_slut(11) Step rad_steg(11)

                                                            For rad12_3 = rad_start(12) To rad_slut(12) Step rad_steg(12)

                                                                For rad13_3 = rad_start(13) To rad_slut(13) Step rad_steg(13)


                                                                    ' procent is both the running count of combinations
                                                                    ' and the write index into the buffers.
                                                                    procent += 1


                                                                    ' Factors come from TTT for the chosen outcome, or 1
                                                                    ' for an unplayed row, so each product is built from
                                                                    ' TTT values only.
                                                                    If rad01_3 < 4 Then forvantning_procent(1) = TTT(1, rad01_3) Else forvantning_procent(1) = 1
                                                                    If rad02_3 < 4 Then forvantning_procent(2) = TTT(2, rad02_3) Else forvantning_procent(2) = 1
                                                                    If rad03_3 < 4 Then forvantning_procent(3) = TTT(3, rad03_3) Else forvantning_procent(3) = 1
                                                                    If rad04_3 < 4 Then forvantning_procent(4) = TTT(4, rad04_3) Else forvantning_procent(4) = 1
                                                                    If rad05_3 < 4 Then forvantning_procent(5) = TTT(5, rad05_3) Else forvantning_procent(5) = 1
                                                                    If rad06_3 < 4 Then forvantning_procent(6) = TTT(6, rad06_3) Else forvantning_procent(6) = 1
                                                                    If rad07_3 < 4 Then forvantning_procent(7) = TTT(7, rad07_3) Else forvantning_procent(7) = 1
                                                                    If rad08_3 < 4 Then forvantning_procent(8) = TTT(8, rad08_3) Else forvantning_procent(8) = 1
                                                                    If rad09_3 < 4 Then forvantning_procent(9) = TTT(9, rad09_3) Else forvantning_procent(9) = 1
                                                                    If rad10_3 < 4 Then forvantning_procent(10) = TTT(10, rad10_3) Else forvantning_procent(10) = 1
                                                                    If rad11_3 < 4 Then forvantning_procent(11) = TTT(11, rad11_3) Else forvantning_procent(11) = 1
                                                                    If rad12_3 < 4 Then forvantning_procent(12) = TTT(12, rad12_3) Else forvantning_procent(12) = 1
                                                                    If rad13_3 < 4 Then forvantning_procent(13) = TTT(13, rad13_3) Else forvantning_procent(13) = 1



                                                                    total_Prod(procent) = forvantning_procent(1) * forvantning_procent(2) * forvantning_procent(3) * forvantning_procent(4) * forvantning_procent(5) * forvantning_procent(6) * forvantning_procent(7) * forvantning_procent(8) * forvantning_procent(9) * forvantning_procent(10) * forvantning_procent(11) * forvantning_procent(12) * forvantning_procent(13)

                                                                    glob_forvantning = glob_forvantning + total_Prod(procent)


                                                                    ' The product is stored for sorting; its rank among
                                                                    ' all combinations determines the filter limits.
                                                                    sorterad_summa_produkt(procent) = forvantning_procent(1) * forvantning_procent(2) * forvantning_procent(3) * forvantning_procent(4) * forvantning_procent(5) * forvantning_procent(6) * forvantning_procent(7) * forvantning_procent(8) * forvantning_procent(9) * forvantning_procent(10) * forvantning_procent(11) * forvantning_procent(12) * forvantning_procent(13)

                                                                    snitt_forvantning = snitt_forvantning + (((total_Prod(procent)) - filtrerings_summa) ^ 2)

                                                                    If sorterad_summa_produkt(procent) < produktmin Then produktmin = sorterad_summa_produkt(procent)
                                                                    If sorterad_summa_produkt(procent) > produktmax Then produktmax = sorterad_summa_produkt(procent)


                                                                Next rad13_3
                                                            Next rad12_3
                                                        Next rad11_3
                                                    Next rad10_3
                                                Next rad09_3
                                            Next rad08_3
                                        Next rad07_3
                                    Next rad06_3
                                Next rad05_3
                            Next rad04_3
                        Next rad03_3
                    Next rad02_3
                Next rad01_3

                My.Application.DoEvents()

                ' Sorting puts the real products in ascending order ahead of the sentinel slots.
                System.Array.Sort(sorterad_summa_produkt)


                ' Both limits read the sorted products at their percentile positions. For example,
                ' 50 % of 8 combinations reads index 4.
                produkt_min_filtrering(w) = sorterad_summa_produkt(produkt_min_Numeric_filtrering(w) / 100 * procent)
                ' The maximum is taken as found, without the extra 1 that LADDAFORM92 adds to its
                ' maximum.
                produkt_max_filtrering(w) = sorterad_summa_produkt(produkt_max_Numeric_filtrering(w) / 100 * procent)

            End If 'if angiven nr > 0

        Next w ' filternummer

        ' Hides the progress label only when all filters finish without an error.
        Form71.Label2.Visible = False
ErrorHandler: 'Error has occured.
    End Sub

End Class
