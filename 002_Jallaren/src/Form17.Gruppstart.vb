Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The group stage, run between Utgangsstart and Spelfilstart on the rows left in
    ''' filtreradenkelrad_usystem. Every starting-frame filter marked utgangsfilter(system, type) = 2
    ''' belongs to group utgangsfilter_grupp(system, type). A row meets a group when the number of
    ''' the group's filters it passes lies within grupp_min..grupp_max of that group. The stage runs
    ''' in the order of Panel1: each group that is in no floating block (DataGridView3, Label9), the
    ''' group sum (summagruppstart), the four floating blocks where between flytande_filter_min and
    ''' flytande_filter_max of the block's groups must be met (DataGridView5, Label11/12/14/16), and
    ''' the floating sums (summagruppstartflytanade). Each step packs the kept rows to the front and
    ''' shrinks antalet_kombinationer_utgangsram. A cancel leaves at once with avbryt still set.
    ''' </summary>
    Sub Gruppstart()
        Dim grupp, block As Integer
        Dim rad, behallna, testade As Single
        Dim antal_aktiva_grupper, klara_grupper, uppfyllda As Integer
        Dim blocklabel As Label

        DataGridView3.Rows.Clear()
        DataGridView4.Rows.Clear()
        DataGridView5.Rows.Clear()
        DataGridView7.Rows.Clear()
        Bygg_gruppindex()

        Form2.ProgressBar4.Maximum = 100
        Form2.ProgressBar4.Value = 0
        Form2.ProgressBar5.Maximum = 100
        Form2.ProgressBar5.Value = 0

        'GRUPPFILTER
        PictureBox1.Visible = True
        PictureBox1.Top = 133
        Label9.Text = "Testade 0 %"
        Label9.BackColor = Color.Red
        antal_aktiva_grupper = 0
        For grupp = 1 To 30
            If Hittat_antal_gruppfilter(grupp) > 0 And Not Flytande_grupp(grupp) Then antal_aktiva_grupper += 1
        Next
        klara_grupper = 0
        For grupp = 1 To 30
            If Hittat_antal_gruppfilter(grupp) > 0 And Not Flytande_grupp(grupp) Then
                behallna = 0
                testade = antalet_kombinationer_utgangsram
                For rad = 1 To testade
                    aktiv_enkelrad_grupp = filtreradenkelrad_usystem(rad)
                    Rakna_sanna_grupp(grupp)
                    If avbryt Then Exit Sub
                    ' Packs the kept row forward; behallna never passes rad.
                    If Grupp_uppfylld(grupp) Then
                        behallna += 1
                        filtreradenkelrad_usystem(behallna) = filtreradenkelrad_usystem(rad)
                    End If
                Next
                Skriv_gruppstatistik(DataGridView3, grupp, behallna, testade)
                antalet_kombinationer_utgangsram = behallna
                klara_grupper += 1
                Label9.Text = "Testade  " & Int(10000 * klara_grupper / antal_aktiva_grupper) / 100 & " %"
                Form2.ProgressBar4.Value = Int(100 * klara_grupper / antal_aktiva_grupper)
                My.Application.DoEvents()
            End If
        Next
        Label9.Text = "100%"
        Label9.BackColor = Color.LightGreen

        'SUMMA GRUPPER
        PictureBox1.Top = 181
        ' summagruppstart adds sanna_grupp of every group 1 to 30 but counts only the groups in no
        ' floating block, so the floating groups must not bring a count from an earlier row.
        For grupp = 1 To 30
            If Flytande_grupp(grupp) Then sanna_grupp(grupp) = 0
        Next
        summagruppstart()
        If avbryt Then Exit Sub

        'FLYTANDE GRUPPER 1-4
        For block = 1 To 4
            Select Case block
                Case 1
                    blocklabel = Label11
                    PictureBox1.Top = 243
                Case 2
                    blocklabel = Label12
                    PictureBox1.Top = 291
                Case 3
                    blocklabel = Label14
                    PictureBox1.Top = 339
                Case Else
                    blocklabel = Label16
                    PictureBox1.Top = 388
            End Select
            If Aktivt_flytande_block(block) Then
                blocklabel.BackColor = Color.Red
                behallna = 0
                testade = antalet_kombinationer_utgangsram
                For rad = 1 To testade
                    aktiv_enkelrad_grupp = filtreradenkelrad_usystem(rad)
                    uppfyllda = 0
                    For grupp = 1 To 30
                        If flytande_gruppfilter(block, grupp) And Hittat_antal_gruppfilter(grupp) > 0 Then
                            Rakna_sanna_grupp(grupp)
                            If avbryt Then Exit Sub
                            If Grupp_uppfylld(grupp) Then uppfyllda += 1
                        End If
                    Next
                    ' Example: three groups ticked in the block, min 2 and max 3: a row meeting
                    ' two or three of them is kept, a row meeting one is removed.
                    If uppfyllda >= flytande_filter_min(block) And uppfyllda <= flytande_filter_max(block) Then
                        behallna += 1
                        filtreradenkelrad_usystem(behallna) = filtreradenkelrad_usystem(rad)
                    End If
                    If rad Mod 100 = 0 Then blocklabel.Text = "Testade  " & Int(100 * rad / testade) & " %"
                Next
                Skriv_gruppstatistik(DataGridView5, "Flytande grupper nr:" & block, behallna, testade)
                antalet_kombinationer_utgangsram = behallna
            End If
            blocklabel.Text = "100%"
            blocklabel.BackColor = Color.LightGreen
            Form2.ProgressBar5.Value = 25 * block
            My.Application.DoEvents()
        Next

        'SUMMA FLYTANDE GRUPPER 1-4
        summagruppstartflytanade()
        If avbryt Then Exit Sub

        Form2.ProgressBar4.Value = Form2.ProgressBar4.Maximum
        Form2.ProgressBar5.Value = Form2.ProgressBar5.Maximum
        utgangsramsreduceringklar = antalet_kombinationer_utgangsram > 0
    End Sub

    ''' <summary>
    ''' Lists the filters of each group the same way summagruppstart does: slot k of group g holds
    ''' the system (Hittat_gruppfilter_utgangsrad) and the filter type (Hittat_gruppfilter_filtertyp)
    ''' of its k-th cell with utgangsfilter = 2.
    ''' </summary>
    Private Sub Bygg_gruppindex()
        For x As Integer = 0 To 250
            Hittat_antal_gruppfilter(x) = 0
            For y As Integer = 0 To 250
                Hittat_gruppfilter_utgangsrad(x, y) = 0
                Hittat_gruppfilter_filtertyp(x, y) = 0
            Next
        Next
        totalt_antal_gruppfilter = 0
        For filtertyp As Integer = 1 To 250
            For system As Integer = 1 To 250
                If utgangsfilter(system, filtertyp) = 2 Then
                    Dim grupp As Integer = utgangsfilter_grupp(system, filtertyp)
                    Hittat_antal_gruppfilter(grupp) += 1
                    Hittat_gruppfilter_utgangsrad(grupp, Hittat_antal_gruppfilter(grupp)) = system
                    Hittat_gruppfilter_filtertyp(grupp, Hittat_antal_gruppfilter(grupp)) = filtertyp
                    totalt_antal_gruppfilter += 1
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' True when the group is ticked in any of the four floating blocks.
    ''' </summary>
    Private Function Flytande_grupp(ByVal grupp As Integer) As Boolean
        Return flytande_gruppfilter(1, grupp) Or flytande_gruppfilter(2, grupp) Or flytande_gruppfilter(3, grupp) Or flytande_gruppfilter(4, grupp)
    End Function

    ''' <summary>
    ''' A floating block runs when at least one group ticked in it holds a filter.
    ''' </summary>
    Private Function Aktivt_flytande_block(ByVal block As Integer) As Boolean
        For grupp As Integer = 1 To 30
            If flytande_gruppfilter(block, grupp) And Hittat_antal_gruppfilter(grupp) > 0 Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Counts, into sanna_grupp(grupp), the group's filters that the row in aktiv_enkelrad_grupp
    ''' passes.
    ''' </summary>
    Private Sub Rakna_sanna_grupp(ByVal grupp As Integer)
        sanna_grupp(grupp) = 0
        aktivfiltergruppnr = grupp
        For filtretal As Integer = 1 To Hittat_antal_gruppfilter(grupp)
            aktivgrupprad = Hittat_gruppfilter_utgangsrad(grupp, filtretal)
            aktivfiltergrupptyp = Hittat_gruppfilter_filtertyp(grupp, filtretal)
            Kontrollera_gruppfiltertyp()
            If grupp_true = 1 Then sanna_grupp(grupp) += 1
            If avbryt Then Exit Sub
        Next
    End Sub

    ''' <summary>
    ''' Inclusive test of the group's count against grupp_min and grupp_max.
    ''' </summary>
    Private Function Grupp_uppfylld(ByVal grupp As Integer) As Boolean
        Return sanna_grupp(grupp) >= grupp_min(grupp) And sanna_grupp(grupp) <= grupp_max(grupp)
    End Function

    ''' <summary>
    ''' Runs the per-row check for filter type aktivfiltergrupptyp on system aktivgrupprad, with
    ''' the same type numbers as summagruppstart. A type with no check leaves grupp_true at 0.
    ''' </summary>
    Private Sub Kontrollera_gruppfiltertyp()
        grupp_true = 0
        Select Case aktivfiltergrupptyp
            Case 1
                Kontrollera_grupp_tkn()
            Case 2
                Kontrollera_grupp_tecken_i_foljd()
            Case 3
                Kontrollera_grupp_tecken_lucka()
            Case 7
                Kontrollera_grupp_tecken_2tkn()
            Case 8
                Kontrollera_grupp_tecken_3tkn()
            Case 9
                Kontrollera_grupp_tecken_4tkn()
            Case 10
                Kontrollera_grupp_tecken_uppkomster()
            Case 11
                Kontrollera_grupp_tecken_kombinationer()
            Case 12
                Kontrollera_grupp_tecken_sekvenstyper()
            Case 13
                Kontrollera_grupp_tecken_sekvenser()
            Case 14
                Kontrollera_grupp_tecken_inverstyper()
            Case 15
                Kontrollera_grupp_tecken_inverser()
            Case 16
                Kontrollera_grupp_tecken_diffar()
            Case 17
                Kontrollera_grupp_tecken_poangsuma()
            Case 18
                Kontrollera_grupp_tecken_ediff()
            Case 19
                Kontrollera_grupp_etecken()
            Case 20
                Kontrollera_grupp_etecken_foljd()
            Case 23
                Kontrollera_grupp_teckenettor()
            Case 24
                Kontrollera_grupp_teckenkryss()
            Case 25
                Kontrollera_grupp_teckentvaor()
            Case 26
                Kontrollera_grupp_teckenekt()
            Case 27
                Kontrollera_grupp_tecken_följdettor()
            Case 28
                Kontrollera_grupp_teckenföljdkryss()
            Case 29
                Kontrollera_grupp_tecken_följdtvaor()
            Case 30
                Kontrollera_grupp_tecken_följdekt()
            Case 31
                Kontrollera_grupp_tecken_luckaettor()
            Case 32
                Kontrollera_grupp_tecken_luckakryss()
            Case 33
                Kontrollera_grupp_tecken_luckatvaor()
            Case 34
                Kontrollera_grupp_tecken_luckaekt()
            Case 82
                Kontrollera_grupp_singlar_1x2()
            Case 83
                Kontrollera_grupp_dubbletter_1x2()
            Case 84
                Kontrollera_grupp_tripplar_1x2()
            Case 85
                Kontrollera_grupp_fyrlingar_1x2()
            Case 86
                Kontrollera_grupp_femlingar_1x2()
            Case 87
                Kontrollera_grupp_sexlingar_1x2()
            Case 88
                Kontrollera_grupp_sjulingar_1x2()
            Case 89
                Kontrollera_grupp_attlingar_1x2()
            Case 90
                Kontrollera_grupp_niolingar_1x2()
            Case 91
                Kontrollera_grupp_tiolingar_1x2()
            Case 92
                Kontrollera_grupp_elvingar_1x2()
            Case 93
                Kontrollera_grupp_tolvingar_1x2()
            Case 94
                Kontrollera_grupp_trettlingar_1x2()
            Case 95
                Kontrollera_grupp_singlar_1x2_urad()
            Case 96
                Kontrollera_grupp_dubbletter_1x2_urad()
            Case 97
                Kontrollera_grupp_tripplar_1x2_urad()
            Case 98
                Kontrollera_grupp_fyrlingar_1x2_urad()
            Case 99
                Kontrollera_grupp_femlingar_1x2_urad()
            Case 100
                Kontrollera_grupp_sexlingar_1x2_urad()
            Case 101
                Kontrollera_grupp_sjulingar_1x2_urad()
            Case 102
                Kontrollera_grupp_attlingar_1x2_urad()
            Case 103
                Kontrollera_grupp_niolingar_1x2_urad()
            Case 104
                Kontrollera_grupp_tiolingar_1x2_urad()
            Case 105
                Kontrollera_grupp_elvingar_1x2_urad()
            Case 106
                Kontrollera_grupp_tolvingar_1x2_urad()
            Case 107
                Kontrollera_grupp_trettlingar_1x2_urad()
            Case 109
                Kontrollera_grupp_stigande_singlar()
            Case 110
                Kontrollera_grupp_stigande_dubletter()
            Case 111
                Kontrollera_grupp_stigande_tripplar()
            Case 112
                Kontrollera_grupp_stigande_fyrlingar()
            Case 113
                Kontrollera_grupp_stigande_femlingar()
            Case 114
                Kontrollera_grupp_stigande_sexlingar()
            Case 115
                Kontrollera_grupp_stigande_sjulingar()
            Case 116
                Kontrollera_grupp_stigande_attlingar()
            Case 117
                Kontrollera_grupp_stigande_niolingar()
            Case 118
                Kontrollera_grupp_stigande_tiolingar()
            Case 119
                Kontrollera_grupp_stigande_elvingar()
            Case 120
                Kontrollera_grupp_stigande_tolvingar()
            Case 122
                Kontrollera_gruppantal_e_sekvenstyper()
            Case 123
                Kontrollera_grupp_singlar_serie_tabell()
            Case 124
                Kontrollera_grupp_dubbletter_serie_tabell()
            Case 125
                Kontrollera_grupp_tripplar_serie_tabell()
            Case 126
                Kontrollera_grupp_fyrlingar_serie_tabell()
            Case 127
                Kontrollera_grupp_femlingar_serie_tabell()
            Case 128
                Kontrollera_grupp_sexlingar_serie_tabell()
            Case 129
                Kontrollera_grupp_sjulingar_serie_tabell()
            Case 130
                Kontrollera_grupp_attlingar_serie_tabell()
            Case 131
                Kontrollera_grupp_niolingar_serie_tabell()
            Case 132
                Kontrollera_grupp_tiolingar_serie_tabell()
            Case 133
                Kontrollera_grupp_elvingar_serie_tabell()
            Case 134
                Kontrollera_grupp_tolvingar_serie_tabell()
            Case 135
                Kontrollera_grupp_trettlingar_serie_tabell()
            Case 136
                Kontrollera_grupp_singlar_serie_tabell_fat()
            Case 137
                Kontrollera_grupp_dubbletter_serie_tabell_fat()
            Case 138
                Kontrollera_grupp_tripplar_serie_tabell_fat()
            Case 139
                Kontrollera_grupp_fyrlingar_serie_tabell_fat()
            Case 140
                Kontrollera_grupp_femlingar_serie_tabell_fat()
            Case 141
                Kontrollera_grupp_sexlingar_serie_tabell_fat()
            Case 142
                Kontrollera_grupp_sjulingar_serie_tabell_fat()
            Case 143
                Kontrollera_grupp_attlingar_serie_tabell_fat()
            Case 144
                Kontrollera_grupp_niolingar_serie_tabell_fat()
            Case 145
                Kontrollera_grupp_tiolingar_serie_tabell_fat()
            Case 146
                Kontrollera_grupp_elvingar_serie_tabell_fat()
            Case 147
                Kontrollera_grupp_tolvingar_serie_tabell_fat()
            Case 148
                Kontrollera_grupp_trettlingar_serie_tabell_fat()
            Case 149
                Kontrollera_grupp_produkt()
            Case 150
                Kontrollera_grupp_u_sekvenser()
            Case 151
                Kontrollera_grupp_produkt_odds()
            Case 165
                Kontrollera_grupp_odds_antal()
        End Select
    End Sub

    ''' <summary>
    ''' Adds one statistics row in the layout of the other grids: name, kept rows, kept share of
    ''' the tested rows, removed rows, removed share, and kept share of the whole base frame.
    ''' </summary>
    Private Sub Skriv_gruppstatistik(ByVal grid As DataGridView, ByVal namn As Object, ByVal hittade As Single, ByVal testade As Single)
        Dim r As Integer = grid.Rows.Add()
        grid.Rows(r).Cells(0).Value = namn
        grid.Rows(r).Cells(1).Value = hittade
        grid.Rows(r).Cells(3).Value = testade - hittade
        If testade > 0 Then
            grid.Rows(r).Cells(2).Value = Int(10000 * hittade / testade) / 100
            grid.Rows(r).Cells(4).Value = Int(10000 * (testade - hittade) / testade) / 100
        End If
        If antalet_kombinationer_grundram_fast > 0 Then
            grid.Rows(r).Cells(5).Value = Int(10000 * (hittade / antalet_kombinationer_grundram_fast)) / 100
        End If
    End Sub

End Class
