''' <summary>
''' Uppkomster av E-tecken on the base frame. The user picks one of the eight tables A to H
''' (Button117 to Button124), fills it from a conversion table in ComboBox1, marks which table
''' values count as E-signs (Button1 to Button101 for the values 0 to 100) and which counts are
''' allowed (Button102 to Button116 for 0 to 14). Everything lives in Module1:
''' antal_Etecken_uppkomst_grundram(value, table), antal_Etecken_uppkomst_tabell_grundram(match,
''' sign, table), antal_Etecken_uppkomst_tal_grundram(count, table) and
''' textbox_Etecken_uppkomst_grundram(table). Table t is switched on by filter(114 + t); the row is
''' kept when the number of runs of signs with a marked table value (occurrences) is a marked count.
''' The total counts (Button126 to Button140) fill total_antal_uppkomster_total_grundram(count,
''' table) and switch filter(131 + t).
''' </summary>
Public Class Form39

    ''' <summary>
    ''' The active table, 1 to 8; anything else falls back to table A.
    ''' </summary>
    Private Function Aktiv() As Integer
        If antal_Etecken_uppkomst_aktiv_tabell_grundram < 1 Or antal_Etecken_uppkomst_aktiv_tabell_grundram > 8 Then antal_Etecken_uppkomst_aktiv_tabell_grundram = 1
        Return antal_Etecken_uppkomst_aktiv_tabell_grundram
    End Function

    ''' <summary>
    ''' Shows the active table: its letter in Label19, its selector button in Gold and its marked
    ''' values and counts.
    ''' </summary>
    Public Sub check_antal_etecken_uppkomst_aktiv_tabell()
        Visa_aktiv_etabell(Panel3, Label19, Aktiv())
        Visa_knappar()
    End Sub

    ''' <summary>
    ''' Paints the value and count buttons from the active table's arrays (Gold = marked).
    ''' </summary>
    Private Sub Visa_knappar()
        Dim t As Integer = Aktiv()
        Farga_etabell_knappar(Panel1, 1, antal_Etecken_uppkomst_grundram, t)
        Farga_etabell_knappar(Panel2, 102, antal_Etecken_uppkomst_tal_grundram, t)
        Farga_etabell_knappar(Panel4, 126, total_antal_uppkomster_total_grundram, t)
    End Sub

    ''' <summary>
    ''' filter(114 + t) is on for the active table t when at least one count is marked.
    ''' </summary>
    Public Sub check_antal_etecken_uppkomst_tal_grundram()
        Satt_etabell_filter(antal_Etecken_uppkomst_tal_grundram, 114, Aktiv())
        check_knappar_farg()
    End Sub

    ''' <summary>
    ''' Same rule for all eight tables, filter(115) to filter(122).
    ''' </summary>
    Public Sub check_antal_etecken_uppkomst_tabeller_grundram()
        For t As Integer = 1 To 8
            Satt_etabell_filter(antal_Etecken_uppkomst_tal_grundram, 114, t)
        Next
        check_knappar_farg()
    End Sub

    ''' <summary>
    ''' The total-occurrence counts (Button126 to Button140) switch filter(131 + t) for table t,
    ''' read by the engine from total_antal_uppkomster_total_grundram.
    ''' </summary>
    Public Sub check_etecken_uppkomst_grundram()
        For t As Integer = 1 To 8
            Satt_etabell_filter(total_antal_uppkomster_total_grundram, 131, t)
        Next
        check_knappar_farg()
    End Sub

    ''' <summary>
    ''' Lists the active table's value for each match and sign (1, X, 2) and paints its buttons.
    ''' Matches above spelobjekt are hidden.
    ''' </summary>
    Public Sub visa_etabell_antal_tecken_grundram()
        Visa_etabell(DataGridView1, antal_Etecken_uppkomst_tabell_grundram, Aktiv())
        Visa_knappar()
    End Sub

    ''' <summary>
    ''' Form6.Button28 is Gold while any table of this panel is on. Every change marks the reduction
    ''' stale.
    ''' </summary>
    Public Sub check_knappar_farg()
        Farga_etabell_indikator(Form6.Button28, 115, 132)
    End Sub

    ''' <summary>
    ''' Counts above spelobjekt cannot occur and are hidden; the stored marks stay.
    ''' </summary>
    Public Sub skapaantalspelobjekt()
        ' Occurrences are runs with at least one other sign between them, so at most
        ' (spelobjekt + 1) \ 2 of them fit in a row: 7 for 13 matches, 4 for 8.
        Dolj_etabell_antal(Panel2, 102, (spelobjekt + 1) \ 2)
        Dolj_etabell_antal(Panel4, 126, (spelobjekt + 1) \ 2)
        Dolj_etabell_rader(DataGridView1)
    End Sub

    ''' <summary>
    ''' Button1 to Button101 toggle the table values 0 to 100 of the active table.
    ''' </summary>
    Private Sub Vardeknapp_Click(sender As Object, e As EventArgs) Handles _
        Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, _
        Button9.Click, Button10.Click, Button11.Click, Button12.Click, Button13.Click, Button14.Click, Button15.Click, Button16.Click, _
        Button17.Click, Button18.Click, Button19.Click, Button20.Click, Button21.Click, Button22.Click, Button23.Click, Button24.Click, _
        Button25.Click, Button26.Click, Button27.Click, Button28.Click, Button29.Click, Button30.Click, Button31.Click, Button32.Click, _
        Button33.Click, Button34.Click, Button35.Click, Button36.Click, Button37.Click, Button38.Click, Button39.Click, Button40.Click, _
        Button41.Click, Button42.Click, Button43.Click, Button44.Click, Button45.Click, Button46.Click, Button47.Click, Button48.Click, _
        Button49.Click, Button50.Click, Button51.Click, Button52.Click, Button53.Click, Button54.Click, Button55.Click, Button56.Click, _
        Button57.Click, Button58.Click, Button59.Click, Button60.Click, Button61.Click, Button62.Click, Button63.Click, Button64.Click, _
        Button65.Click, Button66.Click, Button67.Click, Button68.Click, Button69.Click, Button70.Click, Button71.Click, Button72.Click, _
        Button73.Click, Button74.Click, Button75.Click, Button76.Click, Button77.Click, Button78.Click, Button79.Click, Button80.Click, _
        Button81.Click, Button82.Click, Button83.Click, Button84.Click, Button85.Click, Button86.Click, Button87.Click, Button88.Click, _
        Button89.Click, Button90.Click, Button91.Click, Button92.Click, Button93.Click, Button94.Click, Button95.Click, Button96.Click, _
        Button97.Click, Button98.Click, Button99.Click, Button100.Click, Button101.Click
        Vaxla_etabell_knapp(CType(sender, Button), 1, antal_Etecken_uppkomst_grundram, Aktiv())
        check_antal_etecken_uppkomst_tal_grundram()
    End Sub

    ''' <summary>
    ''' Button102 to Button116 toggle the allowed counts 0 to 14 of the active table.
    ''' </summary>
    Private Sub Antalknapp_Click(sender As Object, e As EventArgs) Handles _
        Button102.Click, Button103.Click, Button104.Click, Button105.Click, Button106.Click, Button107.Click, Button108.Click, Button109.Click, _
        Button110.Click, Button111.Click, Button112.Click, Button113.Click, Button114.Click, Button115.Click, Button116.Click
        Vaxla_etabell_knapp(CType(sender, Button), 102, antal_Etecken_uppkomst_tal_grundram, Aktiv())
        check_antal_etecken_uppkomst_tal_grundram()
    End Sub

    ''' <summary>
    ''' Button126 to Button140 toggle the allowed total-occurrence counts 0 to 14.
    ''' </summary>
    Private Sub Totalknapp_Click(sender As Object, e As EventArgs) Handles _
        Button126.Click, Button127.Click, Button128.Click, Button129.Click, Button130.Click, Button131.Click, Button132.Click, Button133.Click, _
        Button134.Click, Button135.Click, Button136.Click, Button137.Click, Button138.Click, Button139.Click, Button140.Click
        Vaxla_etabell_knapp(CType(sender, Button), 126, total_antal_uppkomster_total_grundram, Aktiv())
        check_etecken_uppkomst_grundram()
    End Sub

    ''' <summary>
    ''' Button117 to Button124 make table A to H the active table.
    ''' </summary>
    Private Sub Tabellknapp_Click(sender As Object, e As EventArgs) Handles _
        Button117.Click, Button118.Click, Button119.Click, Button120.Click, Button121.Click, Button122.Click, Button123.Click, Button124.Click
        antal_Etecken_uppkomst_aktiv_tabell_grundram = CInt(Mid(CType(sender, Button).Name, 7)) - 116
        ComboBox1.Text = textbox_Etecken_uppkomst_grundram(antal_Etecken_uppkomst_aktiv_tabell_grundram)
        check_antal_etecken_uppkomst_aktiv_tabell()
        visa_etabell_antal_tecken_grundram()
    End Sub

    ''' <summary>
    ''' A conversion table picked by the user is copied into the active table (values are kept
    ''' within 0 to 100, the range of the value buttons) and its name is stored.
    ''' </summary>
    Private Sub ComboBox1_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles ComboBox1.SelectionChangeCommitted
        Dim konv As Integer = Vald_konvertering(ComboBox1)
        If konv = 0 Then Exit Sub
        Dim t As Integer = Aktiv()
        Kopiera_konvertering(konv, antal_Etecken_uppkomst_tabell_grundram, t)
        textbox_Etecken_uppkomst_grundram(t) = ComboBox1.SelectedItem.ToString()
        visa_etabell_antal_tecken_grundram()
        check_antal_etecken_uppkomst_tal_grundram()
    End Sub

    ''' <summary>
    ''' Clears the marked values and counts of the active table.
    ''' </summary>
    Private Sub Button125_Click(sender As Object, e As EventArgs) Handles Button125.Click
        Dim t As Integer = Aktiv()
        Rensa_etabell(antal_Etecken_uppkomst_grundram, t)
        Rensa_etabell(antal_Etecken_uppkomst_tal_grundram, t)
        Rensa_etabell(total_antal_uppkomster_total_grundram, t)
        Visa_knappar()
        filter(131 + t) = False
        check_antal_etecken_uppkomst_tal_grundram()
    End Sub
End Class
