''' <summary>
''' E-table panel for the base frame: inverse sequences counted in the codes of one of eight E-tables (A-H).
''' DataGridView1 holds the table's code for each match and sign (antal_Etecken_inverser_tabell_grundram), ListBox1 the
''' code patterns (einverser_etabell_grundram, count in antal_etabell_invers_grundram), and the count buttons Button4 to Button104 the allowed
''' number of hits 0 to 100 (antal_etabell_inverser_grundram, Gold on, White off). The active table is
''' antal_einverser_aktiv_tabell_grundram, and table t drives filter(106 + t), the flag the reduction engine checks
''' before it runs this filter for that table. The shared logic is in Esekvenspanel. Every change ends in check_knappar_farg, which paints
''' Form6.Button26 and marks an earlier reduction as stale.
''' </summary>
Public Class Form37

    ''' <summary>
    ''' Table t drives filter(filterbas + t); flest is the highest allowed count and the most patterns a table holds.
    ''' </summary>
    Private Const filterbas As Integer = 106
    Private Const flest As Integer = 100

    ''' <summary>
    ''' Returns the active table, 1 to 8 (a counter outside that range is set to 1).
    ''' </summary>
    Private Function aktiv_tabell() As Integer
        Return Epanel_aktiv_tabell(antal_einverser_aktiv_tabell_grundram)
    End Function

    ''' <summary>
    ''' Sets filter(106 + t) for the active table: on when any allowed count is marked.
    ''' </summary>
    Public Sub check_antal_einverstyper_aktiv_tabell()
        Epanel_filter(filterbas, aktiv_tabell(), antal_etabell_inverser_grundram, flest)
        check_knappar_farg()
    End Sub

    ''' <summary>
    ''' Sets filter(107) to filter(114) for all eight tables and shows the tables with an active
    ''' filter in dark red on their buttons.
    ''' </summary>
    Public Sub check_antal_einverstyper_tabeller_grundram()
        For t As Integer = 1 To 8
            Epanel_filter(filterbas, t, antal_etabell_inverser_grundram, flest)
        Next
        check_knappar_farg()
    End Sub

    ''' <summary>
    ''' Copies the pattern list of ListBox1 into einverser_etabell_grundram(1..) of the active table and stores
    ''' the count, then rechecks the table's filter flag.
    ''' </summary>
    Public Sub check_e_tabell_filtertyp()
        Epanel_spara_sekvenser(ListBox1, einverser_etabell_grundram, antal_etabell_invers_grundram, aktiv_tabell(), flest)
        check_antal_einverstyper_aktiv_tabell()
    End Sub

    ''' <summary>
    ''' Paints Form6.Button26 Gold while any of the eight table flags is on, marks the tables with an
    ''' active filter on their buttons, and voids an earlier reduction.
    ''' </summary>
    Public Sub check_knappar_farg()
        Epanel_knappar_farg(Me, filterbas, Form6.Button26)
    End Sub

    ''' <summary>
    ''' Shows the active table: its code for each match and sign in DataGridView1 and its allowed
    ''' counts on the count buttons.
    ''' </summary>
    Public Sub visa_etabell_einverstyper_grundram()
        Epanel_visa_tabell(Me, DataGridView1, antal_Etecken_inverser_tabell_grundram, antal_etabell_inverser_grundram, aktiv_tabell(), flest)
    End Sub

    ''' <summary>
    ''' Lists the patterns of the active table in ListBox1.
    ''' </summary>
    Public Sub visa_inverserna_etabell_visa()
        Epanel_visa_sekvenser(ListBox1, einverser_etabell_grundram, antal_etabell_invers_grundram, aktiv_tabell(), flest)
    End Sub

    ''' <summary>
    ''' Shows only the table rows of the matches that spelobjekt has.
    ''' </summary>
    Public Sub skapaantalspelobjekt()
        Epanel_visa_spelobjekt(DataGridView1)
    End Sub

    ''' <summary>
    ''' Toggles one allowed count of the active table: ButtonN stands for count N - 4.
    ''' </summary>
    Private Sub Antal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, Button10.Click, Button11.Click, Button12.Click, Button13.Click, _
            Button14.Click, Button15.Click, Button16.Click, Button17.Click, Button18.Click, Button19.Click, Button20.Click, Button21.Click, Button22.Click, Button23.Click, _
            Button24.Click, Button25.Click, Button26.Click, Button27.Click, Button28.Click, Button29.Click, Button30.Click, Button31.Click, Button32.Click, Button33.Click, _
            Button34.Click, Button35.Click, Button36.Click, Button37.Click, Button38.Click, Button39.Click, Button40.Click, Button41.Click, Button42.Click, Button43.Click, _
            Button44.Click, Button45.Click, Button46.Click, Button47.Click, Button48.Click, Button49.Click, Button50.Click, Button51.Click, Button52.Click, Button53.Click, _
            Button54.Click, Button55.Click, Button56.Click, Button57.Click, Button58.Click, Button59.Click, Button60.Click, Button61.Click, Button62.Click, Button63.Click, _
            Button64.Click, Button65.Click, Button66.Click, Button67.Click, Button68.Click, Button69.Click, Button70.Click, Button71.Click, Button72.Click, Button73.Click, _
            Button74.Click, Button75.Click, Button76.Click, Button77.Click, Button78.Click, Button79.Click, Button80.Click, Button81.Click, Button82.Click, Button83.Click, _
            Button84.Click, Button85.Click, Button86.Click, Button87.Click, Button88.Click, Button89.Click, Button90.Click, Button91.Click, Button92.Click, Button93.Click, _
            Button94.Click, Button95.Click, Button96.Click, Button97.Click, Button98.Click, Button99.Click, Button100.Click, Button101.Click, Button102.Click, Button103.Click, _
            Button104.Click
        Epanel_vaxla_antal(CType(sender, Button), antal_etabell_inverser_grundram, aktiv_tabell())
        check_antal_einverstyper_aktiv_tabell()
    End Sub

    ''' <summary>
    ''' Button117 to Button124 choose table A to H.
    ''' </summary>
    Private Sub Tabell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button117.Click, Button118.Click, Button119.Click, Button120.Click, Button121.Click, Button122.Click, Button123.Click, Button124.Click
        Epanel_valj_tabell(Me, CType(sender, Button), antal_einverser_aktiv_tabell_grundram, Label21, ComboBox1, textbox_inverser)
        visa_etabell_einverstyper_grundram()
        visa_inverserna_etabell_visa()
    End Sub

    ''' <summary>
    ''' Picking a conversion table from the list loads its values as the active table's codes and
    ''' takes its name.
    ''' </summary>
    Private Sub ComboBox1_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectionChangeCommitted
        Epanel_ladda_konvertering(ComboBox1, antal_Etecken_inverser_tabell_grundram, textbox_inverser, aktiv_tabell())
        visa_etabell_einverstyper_grundram()
        check_antal_einverstyper_aktiv_tabell()
    End Sub

    Private Sub ComboBox1_TextUpdate(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.TextUpdate
        textbox_inverser(aktiv_tabell()) = ComboBox1.Text
    End Sub

    ''' <summary>
    ''' An edited code is stored in the active table as a number from 0 to 255.
    ''' </summary>
    Private Sub DataGridView1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        Epanel_spara_cell(DataGridView1, e, antal_Etecken_inverser_tabell_grundram, aktiv_tabell())
        check_antal_einverstyper_aktiv_tabell()
    End Sub

    ''' <summary>
    ''' Adds the typed pattern, at most 100 per table and no duplicates.
    ''' </summary>
    Private Sub Lagg_till_sekvens()
        If Epanel_ny_sekvens(ListBox1, TextBox1, flest) Then check_e_tabell_filtertyp()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Lagg_till_sekvens()
    End Sub

    ''' <summary>
    ''' Codes are digits joined by "-"; * and ? are wildcards. Enter adds the pattern.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If Epanel_tangent(e) Then Lagg_till_sekvens()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Epanel_radera_vald(ListBox1) Then check_e_tabell_filtertyp()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Epanel_radera_alla(ListBox1, TextBox1) Then check_e_tabell_filtertyp()
    End Sub

End Class
