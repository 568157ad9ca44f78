''' <summary>
''' E-table panel for the base frame: sequences counted in the codes of one of eight E-tables (A-H).
''' DataGridView1 holds the table's code for each match and sign (antal_Etecken_sekvenser_tabell_grundram), ListBox1 the
''' code patterns (esekvenser_etabell_grundram, count in antal_etabell_sekvens_grundram), and the count buttons Button4 to Button104 the allowed
''' number of hits 0 to 100 (antal_etabell_sekvenser_grundram, Gold on, White off). The active table is
''' antal_esekvenser_aktiv_tabell_grundram, and table t drives filter(74 + t), the flag the reduction engine checks
''' before it runs this filter for that table. Every change ends in check_knappar_farg, which paints
''' Form6.Button33 and marks an earlier reduction as stale.
''' </summary>
Public Class Form33

    ''' <summary>
    ''' Returns the active table, 1 to 8. A counter outside that range (0 before any load) is set to
    ''' 1, so no routine here touches another filter's flag through filter(74 + 0).
    ''' </summary>
    Private Function aktiv_tabell() As Integer
        If antal_esekvenser_aktiv_tabell_grundram < 1 Or antal_esekvenser_aktiv_tabell_grundram > 8 Then antal_esekvenser_aktiv_tabell_grundram = 1
        Return antal_esekvenser_aktiv_tabell_grundram
    End Function

    ''' <summary>
    ''' Sets filter(74 + t) for the active table: on when any allowed count is marked.
    ''' </summary>
    Public Sub check_antal_esekvenstyper_aktiv_tabell()
        Dim t As Integer = aktiv_tabell()
        filter(74 + t) = False
        For n As Integer = 0 To 100
            If antal_etabell_sekvenser_grundram(n, t) = True Then filter(74 + t) = True
        Next
        check_knappar_farg()
    End Sub

    ''' <summary>
    ''' Sets filter(75) to filter(82) for all eight tables and shows the tables with an active
    ''' filter in dark red on their buttons.
    ''' </summary>
    Public Sub check_antal_esekvenstyper_tabeller_grundram()
        For t As Integer = 1 To 8
            filter(74 + t) = False
            For n As Integer = 0 To 100
                If antal_etabell_sekvenser_grundram(n, t) = True Then filter(74 + t) = True
            Next
        Next
        check_knappar_farg()
    End Sub

    ''' <summary>
    ''' Copies the pattern list of ListBox1 into esekvenser_etabell_grundram(1..) of the active table and stores
    ''' the count, then rechecks the table's filter flag.
    ''' </summary>
    Public Sub check_e_tabell_filtertyp()
        Dim t As Integer = aktiv_tabell()
        For s As Integer = 1 To 100
            esekvenser_etabell_grundram(s, t) = ""
        Next
        For s As Integer = 1 To ListBox1.Items.Count
            esekvenser_etabell_grundram(s, t) = ListBox1.Items.Item(s - 1)
        Next
        antal_etabell_sekvens_grundram(t) = ListBox1.Items.Count
        check_antal_esekvenstyper_aktiv_tabell()
    End Sub

    ''' <summary>
    ''' Paints Form6.Button33 Gold while any of the eight table flags is on, marks the tables with an
    ''' active filter on their buttons, and voids an earlier reduction.
    ''' </summary>
    Public Sub check_knappar_farg()
        Dim aktiv As Boolean = False
        For t As Integer = 1 To 8
            If filter(74 + t) = True Then aktiv = True
            If filter(74 + t) = True Then
                Me.Controls("Button" & (116 + t)).ForeColor = Color.DarkRed
            Else
                Me.Controls("Button" & (116 + t)).ForeColor = Color.Black
            End If
        Next
        If aktiv = True Then
            Form6.Button33.BackColor = Color.Gold
        Else
            Form6.Button33.BackColor = Color.WhiteSmoke
        End If
        grundramsreduceringklar = False
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
        Form2.Stoppared()
    End Sub

    ''' <summary>
    ''' Shows the active table: its code for each match and sign in DataGridView1 and its allowed
    ''' counts on the count buttons.
    ''' </summary>
    Public Sub visa_etabell_esekvenstyper_grundram()
        Dim t As Integer = aktiv_tabell()
        If DataGridView1.Rows.Count < 14 Then DataGridView1.Rows.Add(14 - DataGridView1.Rows.Count)
        For i As Integer = 1 To 14
            DataGridView1.Rows(i - 1).HeaderCell.Value = CStr(i)
            For k As Integer = 1 To 3
                DataGridView1.Rows(i - 1).Cells(k - 1).Value = antal_Etecken_sekvenser_tabell_grundram(i, k, t)
            Next
        Next
        For n As Integer = 0 To 100
            If antal_etabell_sekvenser_grundram(n, t) = True Then
                Me.Controls("Button" & (n + 4)).BackColor = Color.Gold
            Else
                Me.Controls("Button" & (n + 4)).BackColor = Color.White
            End If
        Next
    End Sub

    ''' <summary>
    ''' Lists the patterns of the active table in ListBox1.
    ''' </summary>
    Public Sub visa_sekvenserna_etabell_visa()
        Dim t As Integer = aktiv_tabell()
        ListBox1.Items.Clear()
        For s As Integer = 1 To antal_etabell_sekvens_grundram(t)
            If s > 100 Then Exit For
            ListBox1.Items.Add(esekvenser_etabell_grundram(s, t))
        Next
    End Sub

    ''' <summary>
    ''' Shows only the table rows of the matches that spelobjekt has.
    ''' </summary>
    Public Sub skapaantalspelobjekt()
        If DataGridView1.Rows.Count < 14 Then DataGridView1.Rows.Add(14 - DataGridView1.Rows.Count)
        For i As Integer = 1 To 14
            DataGridView1.Rows(i - 1).Visible = (i <= spelobjekt)
        Next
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
        Dim knapp As Button = CType(sender, Button)
        Dim n As Integer = CInt(Mid(knapp.Name, 7)) - 4
        Dim t As Integer = aktiv_tabell()
        If antal_etabell_sekvenser_grundram(n, t) = False Then
            antal_etabell_sekvenser_grundram(n, t) = True
            knapp.BackColor = Color.Gold
        Else
            antal_etabell_sekvenser_grundram(n, t) = False
            knapp.BackColor = Color.White
        End If
        check_antal_esekvenstyper_aktiv_tabell()
    End Sub

    ''' <summary>
    ''' Button117 to Button124 choose table A to H.
    ''' </summary>
    Private Sub Tabell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button117.Click, Button118.Click, Button119.Click, Button120.Click, Button121.Click, Button122.Click, Button123.Click, Button124.Click
        Dim knapp As Button = CType(sender, Button)
        Dim t As Integer = CInt(Mid(knapp.Name, 7)) - 116
        antal_esekvenser_aktiv_tabell_grundram = t
        For k As Integer = 117 To 124
            Me.Controls("Button" & k).BackColor = Color.WhiteSmoke
        Next
        knapp.BackColor = Color.Gold
        Label21.Text = "Tabell " & Mid("ABCDEFGH", t, 1)
        ComboBox1.Text = textbox_Etecken_sekvenser_grundram(t)
        visa_etabell_esekvenstyper_grundram()
        visa_sekvenserna_etabell_visa()
    End Sub

    ''' <summary>
    ''' Picking a conversion table from the list loads its values as the active table's codes and
    ''' takes its name.
    ''' </summary>
    Private Sub ComboBox1_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectionChangeCommitted
        Dim t As Integer = aktiv_tabell()
        Dim namn As String = CStr(ComboBox1.SelectedItem)
        For v As Integer = 1 To 55
            If tabell_text_konvertering(v) = namn And namn <> "" Then
                For i As Integer = 1 To 14
                    For k As Integer = 1 To 3
                        antal_Etecken_sekvenser_tabell_grundram(i, k, t) = Math.Max(0, Math.Min(255, egentabell_konvertering(i, k, v)))
                    Next
                Next
                Exit For
            End If
        Next
        textbox_Etecken_sekvenser_grundram(t) = namn
        visa_etabell_esekvenstyper_grundram()
        check_antal_esekvenstyper_aktiv_tabell()
    End Sub

    Private Sub ComboBox1_TextUpdate(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.TextUpdate
        textbox_Etecken_sekvenser_grundram(aktiv_tabell()) = ComboBox1.Text
    End Sub

    ''' <summary>
    ''' An edited code is stored in the active table as a number from 0 to 255.
    ''' </summary>
    Private Sub DataGridView1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        Dim t As Integer = aktiv_tabell()
        Dim varde As Double = Val(CStr(DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value & ""))
        antal_Etecken_sekvenser_tabell_grundram(e.RowIndex + 1, e.ColumnIndex + 1, t) = Math.Max(0, Math.Min(255, Int(varde)))
        DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = antal_Etecken_sekvenser_tabell_grundram(e.RowIndex + 1, e.ColumnIndex + 1, t)
        check_antal_esekvenstyper_aktiv_tabell()
    End Sub

    ''' <summary>
    ''' Adds the typed pattern, at most 100 per table and no duplicates.
    ''' </summary>
    Private Sub Lagg_till_sekvens()
        If ListBox1.Items.Count >= 100 Then
            MsgBox("Programmet kan hantera max 100 sekvenser per tabell", MsgBoxStyle.Exclamation, "Maxvärde nått")
            Exit Sub
        End If
        If Len(TextBox1.Text) = 0 Or ListBox1.Items.Contains(TextBox1.Text) Then
            TextBox1.Focus()
            TextBox1.SelectAll()
            Exit Sub
        End If
        ListBox1.Items.Add(TextBox1.Text)
        TextBox1.Focus()
        TextBox1.SelectAll()
        check_e_tabell_filtertyp()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Lagg_till_sekvens()
    End Sub

    ''' <summary>
    ''' Codes are digits joined by "-"; * and ? are wildcards. Enter adds the pattern.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Lagg_till_sekvens()
        ElseIf Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "-" Or e.KeyChar = "*" Or e.KeyChar = "?" Or Asc(e.KeyChar) = 8) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If ListBox1.SelectedIndex >= 0 Then
            If MsgBox("Vill du radera " & ListBox1.Items.Item(ListBox1.SelectedIndex) & " ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Radera") = vbYes Then
                ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
                check_e_tabell_filtertyp()
            End If
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If MsgBox("Vill du radera alla sekvenser i tabellen", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Radera allt") = vbYes Then
            ListBox1.Items.Clear()
            TextBox1.Text = ""
            check_e_tabell_filtertyp()
        End If
    End Sub

End Class
