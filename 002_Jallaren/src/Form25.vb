''' <summary>
''' Sign combinations on the base frame. Form3.Laddaform25 lists every split of the spelobjekt
''' matches into a count of 1, X and 2 ("  05  -  04  -  04"): the splits marked in
''' sorterade_kombinationer_grundram go to ListBox2, the others to ListBox1. The engine keeps a row
''' only when its own split is marked, and filter(40) switches that step on.
''' </summary>
Public Class Form25

    ''' <summary>
    ''' Rebuilds sorterade_kombinationer_grundram from ListBox2, switches filter(40) on while
    ''' ListBox2 holds any split, and updates the indicator.
    ''' </summary>
    Public Sub Check_kombinationer()
        For a As Integer = 0 To 14
            For b As Integer = 0 To 14
                For c As Integer = 0 To 14
                    sorterade_kombinationer_grundram(a, b, c) = False
                Next
            Next
        Next
        For i As Integer = 0 To ListBox2.Items.Count - 1
            Dim delar() As String = Split(ListBox2.Items(i).ToString(), "-")
            If UBound(delar) = 2 Then
                sorterade_kombinationer_grundram(CInt(Val(delar(0))), CInt(Val(delar(1))), CInt(Val(delar(2)))) = True
            End If
        Next
        sorterade_antal_kombinationer_grundram = ListBox2.Items.Count
        filter(40) = (ListBox2.Items.Count > 0)
        check_knappar_farg()
    End Sub

    ''' <summary>
    ''' Form6.Button12 is Gold while filter(40) is on; every change marks the reduction stale.
    ''' </summary>
    Sub check_knappar_farg()
        If filter(40) = True Then
            Form6.Button12.BackColor = Color.Gold
        Else
            Form6.Button12.BackColor = Color.WhiteSmoke
        End If
        Form2.Stoppared()
    End Sub

    ''' <summary>
    ''' Moves the selected items from one list to the other and applies the change.
    ''' </summary>
    Private Sub Flytta(fran As ListBox, till As ListBox, alla As Boolean)
        Dim valda As New List(Of Object)
        For Each post As Object In If(alla, CType(fran.Items, IEnumerable), CType(fran.SelectedItems, IEnumerable))
            valda.Add(post)
        Next
        If valda.Count = 0 Then Exit Sub
        For Each post As Object In valda
            fran.Items.Remove(post)
            till.Items.Add(post)
        Next
        Check_kombinationer()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Flytta(ListBox1, ListBox2, False)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Flytta(ListBox2, ListBox1, False)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Flytta(ListBox1, ListBox2, True)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Flytta(ListBox2, ListBox1, True)
    End Sub

    Private Sub ListBox1_DoubleClick(sender As Object, e As EventArgs) Handles ListBox1.DoubleClick
        Flytta(ListBox1, ListBox2, False)
    End Sub

    Private Sub ListBox2_DoubleClick(sender As Object, e As EventArgs) Handles ListBox2.DoubleClick
        Flytta(ListBox2, ListBox1, False)
    End Sub
End Class
