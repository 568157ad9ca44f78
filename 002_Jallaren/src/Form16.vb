''' <summary>
''' Base-system editor. DataGridView1 holds the coupon (teams, base-frame signs, SFT, TTT, odds and
''' the SFT ranks), DataGridView2 to DataGridView4 hold the coupons of the base system, one row per
''' match with the signs in columns 2 to 4. Form3.Laddaform16 fills and shows it; when a new coupon
''' is chosen Form3 calls hämtakupongdata, skapakupongerna, laddagrundramsfilter and
''' laddaugangsfilter in that order, with the form hidden.
''' </summary>
Public Class Form16

    ''' <summary>
    ''' Reads the coupon from the shared arrays into DataGridView1, one row per match up to
    ''' spelobjekt, with the columns Form3.Laddaform16 uses: teams 0-1, base-frame signs 2-4, SFT
    ''' 6-8, TTT 10-12, odds 14-16 and the ranks in FAT 18-20.
    ''' </summary>
    Sub hämtakupongdata()
        DataGridView1.AllowUserToAddRows = False
        DataGridView1.Rows.Clear()
        DataGridView1.ColumnCount = 21
        If spelobjekt < 1 Then Exit Sub
        DataGridView1.Rows.Add(spelobjekt)
        For i = 1 To spelobjekt
            With DataGridView1.Rows(i - 1)
                .HeaderCell.Value = Str(i)
                .Cells(0).Value = hemmalag(i)
                .Cells(1).Value = bortalag(i)
                For k = 1 To 3
                    .Cells(5 + k).Value = SFT(i, k)
                    .Cells(9 + k).Value = TTT(i, k)
                    .Cells(13 + k).Value = Odds(i, k)
                    .Cells(17 + k).Value = FAT(i, k)
                Next
            End With
        Next
        visagrundram(DataGridView1)
    End Sub

    ''' <summary>
    ''' Builds the coupon grids DataGridView2 to DataGridView4 for the current spelobjekt: five
    ''' columns, one row per match with the team names, and the base-frame signs in columns 2-4.
    ''' </summary>
    Sub skapakupongerna()
        For Each kupong As DataGridView In New DataGridView() {DataGridView2, DataGridView3, DataGridView4}
            kupong.AllowUserToAddRows = False
            kupong.Rows.Clear()
            kupong.ColumnCount = 5
            If spelobjekt < 1 Then Continue For
            kupong.Rows.Add(spelobjekt)
            For i = 1 To spelobjekt
                kupong.Rows(i - 1).HeaderCell.Value = Str(i)
                kupong.Rows(i - 1).Cells(0).Value = hemmalag(i)
                kupong.Rows(i - 1).Cells(1).Value = bortalag(i)
            Next
            visagrundram(kupong)
        Next
    End Sub

    ''' <summary>
    ''' Loads the base-frame count filters held in the shared arrays into their panels (Form5,
    ''' Form9 and Form10) through Form42's loaders, the same ones a game file uses: the buttons are
    ''' repainted, the filter flags and Form6 buttons follow, and the reduction is marked stale.
    ''' </summary>
    Sub laddagrundramsfilter()
        Form42.Ladda_antal_ettor_grundram()
        Form42.Ladda_antal_kryss_grundram()
        Form42.Ladda_antal_tvaor_grundram()
        Form42.Ladda_antal_ekt_grundram()
        Form42.Ladda_antal_ettor_ifoljd_grundram()
        Form42.Ladda_antal_kryss_ifoljd_grundram()
        Form42.Ladda_antal_tvaor_ifoljd_grundram()
        Form42.Ladda_antal_ekt_ifoljd_grundram()
        Form42.Ladda_antal_ettor_lucka_grundram()
        Form42.Ladda_antal_kryss_lucka_grundram()
        Form42.Ladda_antal_tvaor_lucka_grundram()
        Form42.Ladda_antal_ekt_lucka_grundram()
    End Sub

    ''' <summary>
    ''' Loads the output-frame filters into their panels (Form40 and Form41) through Form42's
    ''' loaders; both clear utgangsramsreduceringklar and reset Form2.Button6.
    ''' </summary>
    Sub laddaugangsfilter()
        Form42.Ladda_utips_utgangsram()
        Form42.Ladda_foljder_utgangsram()
    End Sub

    ''' <summary>
    ''' Writes " 1", " X" or " 2" in columns 2-4 of each match row where grundram holds that sign,
    ''' and an empty string where it does not.
    ''' </summary>
    Private Sub visagrundram(kupong As DataGridView)
        For i = 1 To Math.Min(CInt(spelobjekt), kupong.Rows.Count)
            kupong.Rows(i - 1).Cells(2).Value = If(grundram(i, 1), " 1", "")
            kupong.Rows(i - 1).Cells(3).Value = If(grundram(i, 2), " X", "")
            kupong.Rows(i - 1).Cells(4).Value = If(grundram(i, 3), " 2", "")
        Next
    End Sub

End Class
