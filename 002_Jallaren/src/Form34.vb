''' <summary>
''' Point-table panel for the base frame: eight E-tables (A-H) give each match and sign a point value
''' (etabell_poang_aktivtabell). A row's point sum must lie between the table's min (TextBox48) and max (TextBox49),
''' stored in etabell_min_sft_poang_grundrgam and etabell_max_sft_poang_grundrgam. The active table is antal_poang_aktiv_tabell_grundram, and table t
''' drives filter(82 + t), the flag the reduction engine checks before it runs that table's filter.
''' Label62 (A) down to Label55 (H) show and toggle the eight flags; any change paints
''' Form6.Button20 and marks an earlier reduction as stale.
''' </summary>
Public Class Form34

    ''' <summary>
    ''' Returns the active table, 1 to 8; a counter outside that range is set to 1.
    ''' </summary>
    Private Function aktiv_tabell() As Integer
        Return Poang_aktiv_tabell(antal_poang_aktiv_tabell_grundram)
    End Function

    ''' <summary>
    ''' Shows the active table's points in DataGridView1 and the eight table flags on Label62 (A)
    ''' to Label55 (H) and Form6.Button20.
    ''' </summary>
    Public Sub Check_tabell_visa()
        Dim t As Integer = aktiv_tabell()
        Poang_fjorton_rader(DataGridView1)
        For i As Integer = 1 To 14
            DataGridView1.Rows(i - 1).HeaderCell.Value = CStr(i)
            For k As Integer = 1 To 3
                DataGridView1.Rows(i - 1).Cells(k - 1).Value = etabell_poang_aktivtabell(i, k, t)
            Next
        Next
        Poang_tabellflaggor(Me, 82, Form6.Button20)
    End Sub

    ''' <summary>
    ''' Reads min and max of the active table from TextBox48 and TextBox49. Both numbers turn the
    ''' table's filter on; an empty or non-numeric box clears the limit and turns it off.
    ''' </summary>
    Public Sub check_granser_aktiv_tabell()
        Dim t As Integer = aktiv_tabell()
        If IsNumeric(TextBox48.Text) And IsNumeric(TextBox49.Text) Then
            etabell_min_sft_poang_grundrgam(t) = CInt(TextBox48.Text)
            etabell_max_sft_poang_grundrgam(t) = CInt(TextBox49.Text)
            filter(82 + t) = True
        Else
            etabell_min_sft_poang_grundrgam(t) = 0
            etabell_max_sft_poang_grundrgam(t) = 0
            filter(82 + t) = False
        End If
        Check_tabell_visa()
        Ritagraf()
        Poang_markera_ny_reducering()
    End Sub

    ''' <summary>
    ''' Works out the lowest and highest point sum the base frame allows with the active table
    ''' (per match, over the signs grundram marks, or all three if it marks none), shows them in
    ''' Label38 and draws that range in PictureBox1 with the chosen min-max interval in gold.
    ''' </summary>
    Public Sub Ritagraf()
        Dim t As Integer = aktiv_tabell()
        Poang_rita_mojliga(Function(i, k) etabell_poang_aktivtabell(i, k, t), etabell_min_sft_poang_grundrgam(t), etabell_max_sft_poang_grundrgam(t),
                           Label38, PictureBox1, Me.Font)
    End Sub

    ''' <summary>
    ''' Shows the rows of the matches spelobjekt has, with the signs the base frame marks in white
    ''' and the others in grey.
    ''' </summary>
    Public Sub Visa_vita_tabellen()
        Poang_vita_tabellen(DataGridView1)
    End Sub

    ''' <summary>
    ''' Button117 to Button124 choose table A to H.
    ''' </summary>
    Private Sub Tabell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button117.Click, Button118.Click, Button119.Click, Button120.Click, Button121.Click, Button122.Click, Button123.Click, Button124.Click
        Dim t As Integer = Poang_valj_tabell(Me, CType(sender, Button), Label35)
        antal_poang_aktiv_tabell_grundram = t
        ComboBox1.Text = textbox_Etecken_poangsumma_grundram(t)
        TextBox48.Text = etabell_min_sft_poang_grundrgam(t)
        TextBox49.Text = etabell_max_sft_poang_grundrgam(t)
        Check_tabell_visa()
        Ritagraf()
        Visa_vita_tabellen()
    End Sub

    ''' <summary>
    ''' Label62 (table A) to Label55 (table H) switch that table's filter on and off.
    ''' </summary>
    Private Sub Tabellfilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label55.Click, Label56.Click, Label57.Click, Label58.Click, Label59.Click, Label60.Click, Label61.Click, Label62.Click
        Dim t As Integer = Poang_tabell_for_etikett(sender)
        filter(82 + t) = Not filter(82 + t)
        Check_tabell_visa()
        Poang_markera_ny_reducering()
    End Sub

    ''' <summary>
    ''' A new limit is taken when the box is left or Enter is pressed.
    ''' </summary>
    Private Sub Granser_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox48.Leave, TextBox49.Leave
        check_granser_aktiv_tabell()
    End Sub

    Private Sub Granser_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox48.KeyPress, TextBox49.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            check_granser_aktiv_tabell()
        End If
    End Sub

    ''' <summary>
    ''' An edited point value is stored in the active table.
    ''' </summary>
    Private Sub DataGridView1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        Dim t As Integer = aktiv_tabell()
        Dim varde As Double = Val(CStr(DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value & ""))
        etabell_poang_aktivtabell(e.RowIndex + 1, e.ColumnIndex + 1, t) = Math.Max(0, Math.Min(255, Int(varde)))
        DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = etabell_poang_aktivtabell(e.RowIndex + 1, e.ColumnIndex + 1, t)
        Check_tabell_visa()
        Ritagraf()
        Poang_markera_ny_reducering()
    End Sub

    ''' <summary>
    ''' Picking a conversion table in ComboBox1 loads its values as the points of the active table
    ''' and takes its name.
    ''' </summary>
    Private Sub ComboBox1_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectionChangeCommitted
        Dim t As Integer = aktiv_tabell()
        Dim namn As String = CStr(ComboBox1.SelectedItem)
        Dim v As Integer = Poang_konvertering(namn)
        If v > 0 Then
            For i As Integer = 1 To 14
                For k As Integer = 1 To 3
                    etabell_poang_aktivtabell(i, k, t) = Math.Max(0, Math.Min(255, egentabell_konvertering(i, k, v)))
                Next
            Next
        End If
        textbox_Etecken_poangsumma_grundram(t) = namn
        Check_tabell_visa()
        Ritagraf()
        Poang_markera_ny_reducering()
    End Sub

    Private Sub ComboBox1_TextUpdate(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.TextUpdate
        textbox_Etecken_poangsumma_grundram(aktiv_tabell()) = ComboBox1.Text
    End Sub

End Class
