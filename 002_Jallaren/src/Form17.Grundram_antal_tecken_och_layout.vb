Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Filters the shared filtreradenkelrad rows by how many "1" characters each holds, keeping a
    ''' row only when antalettor_grundram is True at that count. The rows are compacted in place, so
    ''' the survivors fill positions 1 to the new count.
    ''' </summary>
    Public Sub Filtrera_antalettor_grundram()
        Dim j, antalkombinationer_temp_ettor As Single
        Dim kontrollnoll As Byte
        antalkombinationer_temp_ettor = 0
        ' The write index never passes the read index j, so no row is overwritten before the loop
        ' has read it. Entries past the new count are left stale rather than cleared.
        For j = 1 To antalet_kombinationer_grundram
            ' The count is stored in a Byte and used as an index into antalettor_grundram, so that
            ' array must cover every possible count from 0 up to the row length.
            kontrollnoll = XAPI2000.StrCount(filtreradenkelrad(j), "1")
            If antalettor_grundram(kontrollnoll) = True Then
                antalkombinationer_temp_ettor = antalkombinationer_temp_ettor + 1
                filtreradenkelrad(antalkombinationer_temp_ettor) = filtreradenkelrad(j)
            End If
        Next j
        DataGridView1.Rows(0).Cells(1).Value = antalkombinationer_temp_ettor
        ' The share kept is truncated to two decimals, not rounded. For example, 1594 kept of 6561
        ' gives 10000*1594/6561 = 2429.5…, Int gives 2429, and dividing by 100 gives 24.29.
        DataGridView1.Rows(0).Cells(2).Value = If(antalet_kombinationer_grundram = 0, 0, Int(10000 * antalkombinationer_temp_ettor / antalet_kombinationer_grundram) / 100)
        DataGridView1.Rows(0).Cells(3).Value = antalet_kombinationer_grundram - antalkombinationer_temp_ettor
        DataGridView1.Rows(0).Cells(4).Value = If(antalet_kombinationer_grundram = 0, 0, Int(10000 * (antalet_kombinationer_grundram - antalkombinationer_temp_ettor) / antalet_kombinationer_grundram) / 100)
        ' Unlike cell 2, this divides by antalet_kombinationer_grundram_fast, so it shows what is
        ' left as a share of the full set rather than of the rows this filter received.
        DataGridView1.Rows(0).Cells(5).Value = Int(10000 * (antalkombinationer_temp_ettor / antalet_kombinationer_grundram_fast)) / 100

        ' Form89's grid gets the same figures plus a caption in cell 0, using the same row
        ' position as this form's grid.
        Form89.DataGridView1.Rows(0).Cells(0).Value = "Antal ettor"
        Form89.DataGridView1.Rows(0).Cells(1).Value = antalkombinationer_temp_ettor
        Form89.DataGridView1.Rows(0).Cells(2).Value = If(antalet_kombinationer_grundram = 0, 0, Int(10000 * antalkombinationer_temp_ettor / antalet_kombinationer_grundram) / 100)
        Form89.DataGridView1.Rows(0).Cells(3).Value = antalet_kombinationer_grundram - antalkombinationer_temp_ettor
        Form89.DataGridView1.Rows(0).Cells(4).Value = If(antalet_kombinationer_grundram = 0, 0, Int(10000 * (antalet_kombinationer_grundram - antalkombinationer_temp_ettor) / antalet_kombinationer_grundram) / 100)
        Form89.DataGridView1.Rows(0).Cells(5).Value = Int(10000 * (antalkombinationer_temp_ettor / antalet_kombinationer_grundram_fast)) / 100

        ' Shrinking the shared total is what chains the filters: the next filter scans only the
        ' survivors, and its percentages use this stage's count as the base. The statistics above
        ' must be written before this line, because they need the old total.
        antalet_kombinationer_grundram = antalkombinationer_temp_ettor
        ' Lets the grids repaint and the UI respond between chained filter calls.
        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Same compaction as the 1s filter, but it counts "2" characters, which are shown as X on the
    ''' coupon. It checks antalkryss_grundram and writes to grid row 1.
    ''' </summary>
    Public Sub Filtrera_antalkryss_grundram()
        Dim j, antalkombinationer_temp_kryss As Single
        Dim kontrollnoll As Byte
        antalkombinationer_temp_kryss = 0
        For j = 1 To antalet_kombinationer_grundram
            kontrollnoll = XAPI2000.StrCount(filtreradenkelrad(j), "2")
            If antalkryss_grundram(kontrollnoll) = True Then
                antalkombinationer_temp_kryss = antalkombinationer_temp_kryss + 1
                filtreradenkelrad(antalkombinationer_temp_kryss) = filtreradenkelrad(j)
            End If
        Next j
        ' These figures read the total left by the previous filter, so they depend on the order in
        ' which the filters run.
        DataGridView1.Rows(1).Cells(1).Value = antalkombinationer_temp_kryss
        DataGridView1.Rows(1).Cells(2).Value = If(antalet_kombinationer_grundram = 0, 0, Int(10000 * antalkombinationer_temp_kryss / antalet_kombinationer_grundram) / 100)
        DataGridView1.Rows(1).Cells(3).Value = antalet_kombinationer_grundram - antalkombinationer_temp_kryss
        DataGridView1.Rows(1).Cells(4).Value = If(antalet_kombinationer_grundram = 0, 0, Int(10000 * (antalet_kombinationer_grundram - antalkombinationer_temp_kryss) / antalet_kombinationer_grundram) / 100)
        DataGridView1.Rows(1).Cells(5).Value = Int(10000 * (antalkombinationer_temp_kryss / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(1).Cells(0).Value = "Antal kryss"
        Form89.DataGridView1.Rows(1).Cells(1).Value = antalkombinationer_temp_kryss
        Form89.DataGridView1.Rows(1).Cells(2).Value = If(antalet_kombinationer_grundram = 0, 0, Int(10000 * antalkombinationer_temp_kryss / antalet_kombinationer_grundram) / 100)
        Form89.DataGridView1.Rows(1).Cells(3).Value = antalet_kombinationer_grundram - antalkombinationer_temp_kryss
        Form89.DataGridView1.Rows(1).Cells(4).Value = If(antalet_kombinationer_grundram = 0, 0, Int(10000 * (antalet_kombinationer_grundram - antalkombinationer_temp_kryss) / antalet_kombinationer_grundram) / 100)
        Form89.DataGridView1.Rows(1).Cells(5).Value = Int(10000 * (antalkombinationer_temp_kryss / antalet_kombinationer_grundram_fast)) / 100

        ' Passes the reduced total on to the next filter.
        antalet_kombinationer_grundram = antalkombinationer_temp_kryss
        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Same compaction again, for "3" characters, which are shown as 2 on the coupon. It checks
    ''' antaltvaor_grundram and writes to grid row 2.
    ''' </summary>
    Public Sub Filtrera_antaltvaor_grundram()
        Dim j, antalkombinationer_temp_tvaor As Single
        Dim kontrollnoll As Byte
        antalkombinationer_temp_tvaor = 0
        For j = 1 To antalet_kombinationer_grundram
            kontrollnoll = XAPI2000.StrCount(filtreradenkelrad(j), "3")
            If antaltvaor_grundram(kontrollnoll) = True Then
                antalkombinationer_temp_tvaor = antalkombinationer_temp_tvaor + 1
                filtreradenkelrad(antalkombinationer_temp_tvaor) = filtreradenkelrad(j)
            End If
        Next j
        DataGridView1.Rows(2).Cells(1).Value = antalkombinationer_temp_tvaor
        DataGridView1.Rows(2).Cells(2).Value = If(antalet_kombinationer_grundram = 0, 0, Int(10000 * antalkombinationer_temp_tvaor / antalet_kombinationer_grundram) / 100)
        DataGridView1.Rows(2).Cells(3).Value = antalet_kombinationer_grundram - antalkombinationer_temp_tvaor
        DataGridView1.Rows(2).Cells(4).Value = If(antalet_kombinationer_grundram = 0, 0, Int(10000 * (antalet_kombinationer_grundram - antalkombinationer_temp_tvaor) / antalet_kombinationer_grundram) / 100)
        DataGridView1.Rows(2).Cells(5).Value = Int(10000 * (antalkombinationer_temp_tvaor / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(2).Cells(0).Value = "Antal tvåor"
        Form89.DataGridView1.Rows(2).Cells(1).Value = antalkombinationer_temp_tvaor
        Form89.DataGridView1.Rows(2).Cells(2).Value = If(antalet_kombinationer_grundram = 0, 0, Int(10000 * antalkombinationer_temp_tvaor / antalet_kombinationer_grundram) / 100)
        Form89.DataGridView1.Rows(2).Cells(3).Value = antalet_kombinationer_grundram - antalkombinationer_temp_tvaor
        Form89.DataGridView1.Rows(2).Cells(4).Value = If(antalet_kombinationer_grundram = 0, 0, Int(10000 * (antalet_kombinationer_grundram - antalkombinationer_temp_tvaor) / antalet_kombinationer_grundram) / 100)
        Form89.DataGridView1.Rows(2).Cells(5).Value = Int(10000 * (antalkombinationer_temp_tvaor / antalet_kombinationer_grundram_fast)) / 100

        ' After all three filters have run, the total holds the rows that passed every count rule.
        antalet_kombinationer_grundram = antalkombinationer_temp_tvaor
        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Hides every listed window, this one included. The button handlers call it first, then set
    ''' the position and opacity of only the windows their layout needs.
    ''' </summary>
    Public Sub Slackallt()
        Form3.Hide()
        Form4.Hide()
        Form5.Hide()
        Form6.Hide()
        Form7.Hide()
        Form8.Hide()
        Form9.Hide()
        Form10.Hide()
        Form11.Hide()
        Form12.Hide()
        Form13.Hide()
        Form14.Hide()
        Form15.Hide()
        Form16.Hide()
        Me.Hide()
        Form18.Hide()
        Form19.Hide()
        Form20.Hide()
        Form21.Hide()
        Form22.Hide()
        Form23.Hide()
        Form24.Hide()
        Form25.Hide()
        Form26.Hide()
        Form27.Hide()
        Form28.Hide()
        Form29.Hide()
        Form30.Hide()
        Form31.Hide()
        Form32.Hide()
        Form33.Hide()
        Form34.Hide()
        Form35.Hide()
        Form36.Hide()
        Form37.Hide()
        Form39.Hide()
        Form40.Hide()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'Grund
        Slackallt()
        Form3.Hide()
        'Grund
        Form4.Opacity = 100
        ' Layout: Form4 goes in the left column at x 140. Form5 and Form6 are stacked at x 775 (y
        ' 347 and 876), and Form7, Form8 and Form18 are stacked at x 917 (y 0, 347 and 876).
        Form4.Top = 0
        Form4.Left = 140

        Form5.Opacity = 100
        Form5.Top = 347
        Form5.Left = 775

        Form6.Opacity = 100
        Form6.Top = 876
        Form6.Left = 775

        'Reduceraform
        Form7.Opacity = 100
        Form7.Top = 0
        Form7.Left = 917
        'Redudceraform
        Form8.Opacity = 100
        Form8.Top = 347
        Form8.Left = 917


        Form18.Opacity = 100
        Form18.Top = 876
        Form18.Left = 917

        Form19.Hide()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'Grund
        Slackallt()

        'Grund
        Form4.Opacity = 100
        Form4.Top = 0
        Form4.Left = 140

        Form5.Opacity = 100
        Form5.Top = 347
        Form5.Left = 775

        Form6.Opacity = 100
        Form6.Top = 876
        Form6.Left = 775

        'Reduceraform
        Form7.Opacity = 100
        Form7.Top = 0
        Form7.Left = 917
        'Redudceraform
        Form8.Opacity = 100
        Form8.Top = 347
        Form8.Left = 917


        'Systemform
        Form16.Top = 347
        Form16.Left = 775
        Form16.Opacity = 100

        Form18.Opacity = 100
        Form18.Top = 876
        Form18.Left = 917

    End Sub

    ''' <summary>
    ''' Like several handlers below, this only clears the screen through Slackallt.
    ''' </summary>
    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Slackallt()
    End Sub


    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Slackallt()

        'Grund
        Form4.Opacity = 100
        Form4.Top = 0
        Form4.Left = 140
        Form5.Hide()
        Form5.Top = 347
        Form5.Left = 775
        Form6.Hide()
        Form6.Top = 876
        Form6.Left = 775
        'Reduceraform
        Form7.Hide()
        Form7.Top = 0
        Form7.Left = 917
        Form8.Hide()
        Form8.Top = 347
        Form8.Left = 917
        'Antalraderform
        Me.Top = 0
        Me.Left = 775
        Opacity = 100
        Form18.Top = 876
        Form18.Left = 917
        Form18.Hide()
    End Sub
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Clears everything, then sets opacity on Form30 alone.
        Slackallt()
        Form30.Opacity = 100
    End Sub
    ''' <summary>
    ''' Fills Form31's coupon grid from the reduced rows. Each grid row is one match (0 to
    ''' spelobjekt-1), and each column pair maps reduced row n to cell n+1, for rows 1 to 30.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'Vi lägger ett värde i en angiven kupong och vill visa automatiskt.
        Slackallt()
        Form31.Opacity = 100
        Form31.Label2.Text = antalreduceraderader
        Dim temp2 As Integer
        For temp1 = 0 To spelobjekt - 1
            For temp2 = 1 To 30
                ' Mid is 1-based, so match temp1 reads character temp1+1. The row codes become
                ' coupon signs as follows: 1 gives "1", 2 gives "X" and 3 gives "2". For example,
                ' in row "1321", match 1 reads "3" and shows "2". A cell whose character is none
                ' of these keeps its old value.
                If Mid(reduceradenkelrad(temp2), temp1 + 1, 1) = "1" Then Form31.DataGridView2.Rows(temp1).Cells(temp2 + 1).Value = "1"
                If Mid(reduceradenkelrad(temp2), temp1 + 1, 1) = "2" Then Form31.DataGridView2.Rows(temp1).Cells(temp2 + 1).Value = "X"
                If Mid(reduceradenkelrad(temp2), temp1 + 1, 1) = "3" Then Form31.DataGridView2.Rows(temp1).Cells(temp2 + 1).Value = "2"
            Next temp2
        Next temp1

        ' Overwrites the bare count set above with the full caption.
        Form31.Label2.Text = "Kupong nr:1 av " & antalreduceraderader & " enkelrader"


        Dim temp3 As Integer
        ' For each match, compares cells 22 and 23 of Form31's first grid and marks one sign: "1"
        ' in cell 25 when 22 is larger, "X" in 26 when they are equal, and "2" in 27 when 23 is
        ' larger. Marks are only ever set here, never cleared, so marks from an earlier click
        ' remain.
        For temp3 = 0 To spelobjekt - 1
            If Form31.DataGridView1.Rows(temp3).Cells(22).Value > Form31.DataGridView1.Rows(temp3).Cells(23).Value Then
                Form31.DataGridView1.Rows(temp3).Cells(25).Value = "1"
            End If
            If Form31.DataGridView1.Rows(temp3).Cells(22).Value = Form31.DataGridView1.Rows(temp3).Cells(23).Value Then
                Form31.DataGridView1.Rows(temp3).Cells(26).Value = "X"
            End If
            If Form31.DataGridView1.Rows(temp3).Cells(22).Value < Form31.DataGridView1.Rows(temp3).Cells(23).Value Then
                Form31.DataGridView1.Rows(temp3).Cells(27).Value = "2"
            End If
        Next temp3

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Slackallt()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Slackallt()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Slackallt()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Slackallt()
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'Hjälpare
        Slackallt()
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Slackallt()

    End Sub


End Class
