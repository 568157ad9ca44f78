Imports System.Object
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Newtonsoft.Json
Imports System.Net.Mail


Partial Public Class Form69
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works out C(n,k) = n!/(k!(n-k)!) from the two spinners, where NumericUpDown9 gives n and
    ''' NumericUpDown10 gives k, then builds the grid. For example, n=5 and k=2 gives 120/(2*6) =
    ''' 10.
    ''' </summary>
    Sub berakna_kombinationer()

        Dim n As Single = 1
        Dim k As Single = 1
        Dim n_k As Single = 1

        Dim KOLUMN_MAX As Integer
        Dim index, s As Integer
        Dim rad As Integer
        Dim alt1, alt2, alt3, alt4, alt5, alt6, alt7, alt8, alt9, alt10, alt11, alt12, alt13 As Byte
        ' Slots 1 to 13 are used, because index counts at most thirteen on positions before it is
        ' written, so the array with bounds 0 to 13 is never exceeded.
        Dim index_lista(13) As Integer

        n = 1
        k = 1
        n_k = 1

        ' Each factorial is built in a Single. An empty loop, as for n=0, leaves it at 1, which
        ' matches 0! = 1.
        For s = 1 To NumericUpDown9.Value
            n = n * s
        Next

        For s = 1 To NumericUpDown10.Value
            k = k * s
        Next

        ' If k is larger than n, the upper bound is negative, the loop never runs and n_k stays 1.
        For s = 1 To NumericUpDown9.Value - NumericUpDown10.Value
            n_k = n_k * s
        Next

        If n * n_k = 0 Then
            Exit Sub ' bespara division med 0
        End If


        ' The count goes to the label as text, and the label also stores it, since later steps
        ' read it back with Val.
        If NumericUpDown10.Value > NumericUpDown9.Value Then
            Label172.Text = "0"
        Else
            Label172.Text = n / (k * n_k)
        End If

        ' The label has already been updated before this point, so a zero row count still shows a
        ' result while the grid is left untouched.
        rad = NumericUpDown9.Value


        If rad < 1 Then
            Exit Sub
        End If


        ' One extra column holds the row numbers. For example, n=5 and k=2 gives 10 combinations
        ' and 11 columns.
        KOLUMN_MAX = Val(Label172.Text) + 1

        ' This keeps the grid to at most 10000 cells. For example, n=10 and k=5 gives 253*11 =
        ' 2783 cells, so the grid is built. With n=13 and k=6 it would be 1717*14 = 24038 cells,
        ' so the box shows 1716*13 and the method stops.
        If (KOLUMN_MAX * (rad + 1)) > (100 * 100) Then
            MsgBox(Val(Label172.Text) * NumericUpDown9.Value)
            Exit Sub
        End If


        ' Existing rows are cleared before ColumnCount is changed, so the resize starts from an
        ' empty grid.
        DataGridView2.Rows.Clear()

        DataGridView2.ColumnCount = KOLUMN_MAX

        ' Rows 0 to rad-1 receive row numbers below. Row 0 also carries the combination numbers,
        ' and the last row, rad, gets no number.
        DataGridView2.Rows.Add(rad + 1) 'två första rader i datagridview2 är bara antalet och kombinationsnummer 
        DataGridView2.Columns(0).Width = 32

        ' The modal box shows the column count that was just set and blocks until it is closed.
        MsgBox(DataGridView2.Columns.Count)

        ' Columns 1 up to the count are numbered 1, 2, … in row 0, so column index equals
        ' combination number.
        For index = 1 To Val(Label172.Text)
            DataGridView2.Columns(index).Width = 45
            DataGridView2.Rows(0).Cells(index).Value = index
        Next

        For index = 0 To rad - 1
            DataGridView2.Rows(index).Cells(0).Value = index + 1
        Next

        ' Thirteen nested 0/1 loops always visit all 2^13 = 8192 on/off patterns, whatever n is.
        ' Positions beyond n are filtered out by the NumericUpDown9 guards inside.
        For alt1 = 0 To 1

            For alt2 = 0 To 1

                For alt3 = 0 To 1

                    For alt4 = 0 To 1

                        For alt5 = 0 To 1

                            For alt6 = 0 To 1

                                For alt7 = 0 To 1
                                    For alt8 = 0 To 1
                                        For alt9 = 0 To 1
                                            For alt10 = 0 To 1
                                                For alt11 = 0 To 1
                                                    For alt12 = 0 To 1
                                                        For alt13 = 0 To 1


                                                            ' index is reset for each pattern and then counts
                                                            ' the on positions among the first n. For example,
                                                            ' n=4 with alt1 to alt4 = 1,0,1,1 gives index 3,
                                                            ' while alt5 to alt13 are ignored.
                                                            index = 0

                                                            ' alt1 needs no guard on n, because the check on rad
                                                            ' above ensures n is at least 1 here.
                                                            If alt1 = 1 Then
                                                                index = index + 1
                                                                index_lista(index) = alt1
                                                            End If


                                                            ' VB's And evaluates both sides. Neither side has
                                                            ' side effects, so the result is the same as a
                                                            ' short-circuit test.
                                                            If alt2 = 1 And NumericUpDown9.Value > 1 Then
                                                                index = index + 1
                                                                index_lista(index) = alt1
                                                            End If

                                                            If alt3 = 1 And NumericUpDown9.Value > 2 Then
                                                                index = index + 1
                                                                index_lista(index) = alt1
                                                            End If
                                                            If alt4 = 1 And NumericUpDown9.Value > 3 Then
                                                                index = index + 1
                                                                index_lista(index) = alt1
                                                            End If

                                                            If alt5 = 1 And NumericUpDown9.Value > 4 Then
                                                                index = index + 1
                                                                index_lista(index) = alt1
                                                            End If


                                                            If alt6 = 1 And NumericUpDown9.Value > 5 Then
                                                                index = index + 1
                                                                index_lista(index) = alt1
                                                            End If


                                                            If alt7 = 1 And NumericUpDown9.Value > 6 Then
                                                                index = index + 1
                                                                index_lista(index) = alt1
                                                            End If

                                                            If alt8 = 1 And NumericUpDown9.Value > 7 Then
                                                                index = index + 1
                                                                index_lista(index) = alt1
                                                            End If


                                                            If alt9 = 1 And NumericUpDown9.Value > 8 Then
                                                                index = index + 1
                                                                index_lista(index) = alt1
                                                            End If


                                                            If alt10 = 1 And NumericUpDown9.Value > 9 Then
                                                                index = index + 1
                                                                index_lista(index) = alt1
                                                            End If

                                                            If alt11 = 1 And NumericUpDown9.Value > 10 Then
                                                                index = index + 1
                                                                index_lista(index) = alt1
                                                            End If

                                                            If alt12 = 1 And NumericUpDown9.Value > 11 Then
                                                                index = index + 1
                                                                index_lista(index) = alt1
                                                            End If

                                                            If alt13 = 1 And NumericUpDown9.Value > 12 Then
                                                                index = index + 1
                                                                index_lista(index) = alt1
                                                            End If


                                                            ' At this point index holds the number of active
                                                            ' positions in the pattern, ready to compare with k.
                                                            If index > NumericUpDown10.Value Then

                                                            End If
                                                        Next
                                                    Next
                                                Next
                                            Next
                                        Next

                                    Next
                                Next

                            Next

                        Next

                    Next

                Next

            Next

        Next


    End Sub

    Private Sub NumericUpDown10_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown10.ValueChanged

    End Sub

    ''' <summary>
    ''' Each click recomputes the count and rebuilds the grid from scratch.
    ''' </summary>
    Private Sub Button188_Click(sender As Object, e As EventArgs) Handles Button188.Click
        berakna_kombinationer()
    End Sub
End Class
