Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Scores every Topptipset row of 8 matches. It builds a table of per-match probabilities
    ''' scaled to 100000, then writes one additive score per row into
    ''' xvarde_sannolikhet_sorterat_topptips. Indices run from 1 to 6561 (3^8).
    ''' </summary>
    Sub skapa_sannolikhetertopptipset()
        Dim temp_sum As Double
        Dim ntemp(6580) As Single
        Dim temp As Single
        Dim topptips(13, 3) As Single
        ' Any zero odds among matches 1..spelobjekt sets the flag, hides Form71 and aborts before
        ' the divisions below could divide by zero.
        aktivkupong(2) = 0
        For i1 = 1 To spelobjekt
            If TTT(i1, 1) = 0 Then
                aktivkupong(2) = 1
            End If
            If TTT(i1, 2) = 0 Then
                aktivkupong(2) = 1
            End If
            If TTT(i1, 3) = 0 Then
                aktivkupong(2) = 1
            End If
        Next
        If aktivkupong(2) = 1 Then
            Form71.Hide()
            Exit Sub
        End If
        For z1 = 1 To 8
            ' The sum of inverse odds includes the bookmaker margin, so dividing by it normalises
            ' the three outcomes. For odds 2, 3 and 4 it is 0.5 + 0.3333 + 0.25 = 1.0833.
            temp_sum = 1 / TTT(z1, 1) + (1 / TTT(z1, 2) + 1 / TTT(z1, 3))
            topptips(z1, 1) = Int(100000 * (1 / TTT(z1, 1)) / temp_sum)
            topptips(z1, 2) = Int(100000 * (1 / TTT(z1, 2)) / temp_sum)
            ' The third outcome takes the remainder, so each match row sums to exactly 100000
            ' despite the Int truncation above. Odds 2, 3 and 4 give 46153, 30769 and 23078.
            topptips(z1, 3) = Int(100000 - topptips(z1, 1) - topptips(z1, 2))
        Next z1
        temp = 0
        My.Application.DoEvents()
        ' The outermost loop is match 1 and the innermost is match 8, so the last match varies
        ' fastest. A row's index is 1 + Σ(sign−1)·3^(8−k). All "1" signs give index 1, match 8 on
        ' sign 2 gives 2, and match 7 on sign 2 gives 4.
        For i11 = 1 To 3
            For i10 = 1 To 3
                For i9 = 1 To 3
                    For i8 = 1 To 3
                        For i7 = 1 To 3
                            For i6 = 1 To 3
                                For i5 = 1 To 3
                                    For i4 = 1 To 3
                                        ' The counter is a Single. It still counts exactly here,
                                        ' because 6561 (and 1594323 below) are well under 2^24.
                                        temp = temp + 1
                                        ' The score is a sum of the eight scaled probabilities,
                                        ' not their product, so it ranges up to 800000.
                                        xvarde_sannolikhet_sorterat_topptips(temp) = topptips(1, i11) + topptips(2, i10) + topptips(3, i9) + topptips(4, i8) + topptips(5, i7) + topptips(6, i6) + topptips(7, i5) + topptips(8, i4)
                                        ' Pumping messages on every row keeps the window
                                        ' responsive, at the cost of one DoEvents call per row.
                                        My.Application.DoEvents()
                                    Next i4
                                Next i5
                            Next i6
                        Next i7
                    Next i8
                Next i9
            Next i10
        Next i11
    End Sub

    ''' <summary>
    ''' This follows the same scheme for 13 matches and fills xvarde_sannolikhet_sorterat_sann at
    ''' indices 1 to 1594323 (3^13). The array is not cleared first, but every index in that range
    ''' is overwritten.
    ''' </summary>
    Sub skapa_sannolikhetereuropatipset()
        Dim temp_sum As Double
        Dim ntemp(1594500) As Single
        Dim temp As Single
        Dim europatips(13, 3) As Single
        aktivkupong(2) = 0
        For i1 = 1 To spelobjekt
            If TTT(i1, 1) = 0 Then
                aktivkupong(2) = 1
            End If
            If TTT(i1, 2) = 0 Then
                aktivkupong(2) = 1
            End If
            If TTT(i1, 3) = 0 Then
                aktivkupong(2) = 1
            End If
        Next
        If aktivkupong(2) = 1 Then
            Form71.Hide()
            Exit Sub
        End If
        For z1 = 1 To 13
            temp_sum = 1 / TTT(z1, 1) + (1 / TTT(z1, 2) + 1 / TTT(z1, 3))
            europatips(z1, 1) = Int(100000 * (1 / TTT(z1, 1)) / temp_sum)
            europatips(z1, 2) = Int(100000 * (1 / TTT(z1, 2)) / temp_sum)
            europatips(z1, 3) = Int(100000 - europatips(z1, 1) - europatips(z1, 2))
        Next z1
        My.Application.DoEvents()
        ' Here i13 drives match 1 and i1 drives match 13, so the indexing matches the Stryktipset
        ' method. The validation loop's i1 is reused as the innermost counter.
        For i13 = 1 To 3
            For i12 = 1 To 3
                For i11 = 1 To 3
                    For i10 = 1 To 3
                        For i9 = 1 To 3
                            For i8 = 1 To 3
                                For i7 = 1 To 3
                                    For i6 = 1 To 3
                                        For i5 = 1 To 3
                                            For i4 = 1 To 3
                                                For i3 = 1 To 3
                                                    For i2 = 1 To 3
                                                        For i1 = 1 To 3
                                                            temp = temp + 1
                                                            ' Every term is already a whole number, so Int
                                                            ' leaves the sum of up to 13 × 100000 unchanged.
                                                            xvarde_sannolikhet_sorterat_sann(temp) = Int(europatips(1, i13) + europatips(2, i12) + europatips(3, i11) + europatips(4, i10) + europatips(5, i9) + europatips(6, i8) + europatips(7, i7) + europatips(8, i6) + europatips(9, i5) + europatips(10, i4) + europatips(11, i3) + europatips(12, i2) + europatips(13, i1))
                                                            My.Application.DoEvents()
                                                        Next i1
                                                    Next i2
                                                Next i3
                                            Next i4
                                        Next i5
                                    Next i6
                                Next i7
                            Next i8
                        Next i9
                    Next i10
                Next i11
            Next i12
        Next i13
    End Sub

    ''' <summary>
    ''' This Stryktipset variant uses the same normalisation and the same 3^13 row order as the
    ''' Europatipset method. It first zeroes its target arrays and does not call DoEvents inside the
    ''' enumeration, so the window stays unresponsive until all 1594323 rows are written.
    ''' </summary>
    Sub skapa_sannolikheterstryktipset()
        Dim temp_sum As Double
        Dim temp As Single
        Dim stryktips(13, 3) As Single
        Dim shuntemp(1594500) As Single
        aktivkupong(2) = 0
        For i1 = 1 To spelobjekt
            If TTT(i1, 1) = 0 Then
                aktivkupong(2) = 1
            End If
            If TTT(i1, 2) = 0 Then
                aktivkupong(2) = 1
            End If
            If TTT(i1, 3) = 0 Then
                aktivkupong(2) = 1
            End If
        Next
        If aktivkupong(2) = 1 Then
            Form71.Hide()
            Exit Sub
        End If

        For z1 = 1 To 13
            temp_sum = 1 / TTT(z1, 1) + (1 / TTT(z1, 2) + 1 / TTT(z1, 3))
            stryktips(z1, 1) = Int(100000 * (1 / TTT(z1, 1)) / temp_sum)
            stryktips(z1, 2) = Int(100000 * (1 / TTT(z1, 2)) / temp_sum)
            ' Both subtracted values are already truncated integers, so the remainder is an
            ' integer without Int.
            stryktips(z1, 3) = 100000 - stryktips(z1, 1) - stryktips(z1, 2)
        Next z1
        ' Both arrays are zeroed over the full 3^13 range. Afterwards xvarde_sannolikhet_sorterat
        ' holds only zeros, and _sann is rewritten below.
        For i1 = 1 To 1594323
            xvarde_sannolikhet_sorterat(i1) = 0
            xvarde_sannolikhet_sorterat_sann(i1) = 0
        Next i1
        My.Application.DoEvents()
        ' Here i1 is match 1 and i13 is match 13, innermost, so the last match varies fastest, as
        ' in the other two methods.
        For i1 = 1 To 3
            For i2 = 1 To 3
                For i3 = 1 To 3
                    For i4 = 1 To 3
                        For i5 = 1 To 3
                            For i6 = 1 To 3
                                For i7 = 1 To 3
                                    For i8 = 1 To 3
                                        For i9 = 1 To 3
                                            For i10 = 1 To 3
                                                For i11 = 1 To 3
                                                    For i12 = 1 To 3
                                                        For i13 = 1 To 3
                                                            temp = temp + 1
                                                            xvarde_sannolikhet_sorterat_sann(temp) = Int(stryktips(1, i1) + stryktips(2, i2) + stryktips(3, i3) + stryktips(4, i4) + stryktips(5, i5) + stryktips(6, i6) + stryktips(7, i7) + stryktips(8, i8) + stryktips(9, i9) + stryktips(10, i10) + stryktips(11, i11) + stryktips(12, i12) + stryktips(13, i13))
                                                        Next i13
                                                    Next i12
                                                Next i11
                                            Next i10
                                        Next i9
                                    Next i8
                                Next i7
                            Next i6
                        Next i5
                    Next i4
                Next i3
            Next i2
        Next i1

    End Sub
    Private Sub Form3_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

    End Sub

    ''' <summary>
    ''' Both input text boxes are emptied. Nothing else on the form is reset.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        TextBox1.Text = ""
        TextBox3.Text = ""
    End Sub

End Class
