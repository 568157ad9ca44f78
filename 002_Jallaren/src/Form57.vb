''' <summary>
''' Form57 "Poängtabell": a points table for the active output system. Each match and sign has a
''' value in poangsumma_utgangsram(sys, sign, match); a row keeps when the sum of its hits lies
''' between min_ and max_poangsumma_utgangsram and is even (jamna_poang) or odd (ojamna_poang)
''' as allowed. Form17.Kontrollera_antal_poangsumma reads these. Slot 17 of utgangsfilter and
''' utgangsfilter_grupp hold the mode and group; Form18.Button36 is the indicator. ComboBox1 lists
''' the conversion tables (Form72 fills it) and copies the chosen one into the points table.
''' </summary>
Public Class Form57
    Private laddar As Boolean

    ''' <summary>
    ''' Shows the stored table, limits, parity choice, mode and group of the active system.
    ''' </summary>
    Public Sub Check_knappar_farg()
        laddar = True
        DataGridView1.Rows.Clear()
        For m As Integer = 1 To spelobjekt
            DataGridView1.Rows.Add(m, poangsumma_utgangsram(aktivtutgangssystem, 1, m), poangsumma_utgangsram(aktivtutgangssystem, 2, m), poangsumma_utgangsram(aktivtutgangssystem, 3, m))
        Next
        TextBox1.Text = min_poangsumma_utgangsram(aktivtutgangssystem)
        TextBox2.Text = max_poangsumma_utgangsram(aktivtutgangssystem)
        CheckBox1.Checked = jamna_poang(aktivtutgangssystem)
        CheckBox2.Checked = ojamna_poang(aktivtutgangssystem)
        Dim lage As Byte = utgangsfilter(aktivtutgangssystem, 17)
        If lage > 2 Then lage = 0
        DomainUpDown1.Text = New String() {"Inaktiv", "Aktiv", "Grupp"}(lage)
        NumericUpDown8.Value = Math.Min(utgangsfilter_grupp(aktivtutgangssystem, 17), NumericUpDown8.Maximum)
        laddar = False
        Visa_lage()
        check_filter_ok()
        kollautgangsfilter()
    End Sub

    ''' <summary>
    ''' Form18.Button36 is Gold while slot 17 is Aktiv or Grupp, White otherwise.
    ''' </summary>
    Public Sub kollautgangsfilter()
        If utgangsfilter(aktivtutgangssystem, 17) > 0 Then Form18.Button36.BackColor = Color.Gold Else Form18.Button36.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' The mode can be chosen only while even or odd sums are allowed; otherwise no row could pass
    ''' and the filter is switched off.
    ''' </summary>
    Sub check_filter_ok()
        Dim ok As Boolean = jamna_poang(aktivtutgangssystem) Or ojamna_poang(aktivtutgangssystem)
        DomainUpDown1.Enabled = ok
        NumericUpDown8.Enabled = ok
        If Not ok Then
            laddar = True
            DomainUpDown1.Text = "Inaktiv"
            laddar = False
            utgangsfilter(aktivtutgangssystem, 17) = 0
            Visa_lage()
        End If
    End Sub

    Private Sub Visa_lage()
        DomainUpDown1.BackColor = Color.Tomato
        If DomainUpDown1.Text = "Aktiv" Then DomainUpDown1.BackColor = Color.Lime
        If DomainUpDown1.Text = "Grupp" Then DomainUpDown1.BackColor = Color.Cyan
        NumericUpDown8.Visible = (DomainUpDown1.Text = "Grupp")
    End Sub

    ''' <summary>
    ''' Marks the output reduction as stale after any change.
    ''' </summary>
    Private Sub Andrat()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
        Form2.Stopparedutgang()
    End Sub

    Private Sub DomainUpDown1_SelectedItemChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DomainUpDown1.SelectedItemChanged
        If laddar Then Exit Sub
        If DomainUpDown1.Text = "Inaktiv" Then utgangsfilter(aktivtutgangssystem, 17) = 0
        If DomainUpDown1.Text = "Aktiv" Then utgangsfilter(aktivtutgangssystem, 17) = 1
        If DomainUpDown1.Text = "Grupp" Then
            utgangsfilter(aktivtutgangssystem, 17) = 2
            utgangsfilter_grupp(aktivtutgangssystem, 17) = CByte(NumericUpDown8.Value)
        End If
        Visa_lage()
        check_filter_ok()
        kollautgangsfilter()
        Andrat()
    End Sub

    Private Sub NumericUpDown8_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown8.ValueChanged
        If laddar Then Exit Sub
        utgangsfilter_grupp(aktivtutgangssystem, 17) = CByte(NumericUpDown8.Value)
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' A typed value goes to poangsumma_utgangsram(sys, sign, match); column 1 is sign 1.
    ''' </summary>
    Private Sub DataGridView1_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        If laddar Or e.RowIndex < 0 Or e.ColumnIndex < 1 Then Exit Sub
        poangsumma_utgangsram(aktivtutgangssystem, e.ColumnIndex, e.RowIndex + 1) = CStr(Val(DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value))
        Andrat()
    End Sub

    ''' <summary>
    ''' Copies the chosen conversion table (egentabell_konvertering) into the points table of the
    ''' active system.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If laddar Then Exit Sub
        Dim tabell As Integer = Array.IndexOf(tabell_text_konvertering, CStr(ComboBox1.SelectedItem))
        If tabell < 1 Then Exit Sub
        For m As Integer = 1 To spelobjekt
            For k As Integer = 1 To 3
                poangsumma_utgangsram(aktivtutgangssystem, k, m) = CStr(egentabell_konvertering(m, k, tabell))
            Next
        Next
        Check_knappar_farg()
        Andrat()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If laddar Then Exit Sub
        min_poangsumma_utgangsram(aktivtutgangssystem) = CInt(Val(TextBox1.Text))
        Andrat()
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        If laddar Then Exit Sub
        max_poangsumma_utgangsram(aktivtutgangssystem) = CInt(Val(TextBox2.Text))
        Andrat()
    End Sub

    Private Sub CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged, CheckBox2.CheckedChanged
        If laddar Then Exit Sub
        jamna_poang(aktivtutgangssystem) = CheckBox1.Checked
        ojamna_poang(aktivtutgangssystem) = CheckBox2.Checked
        check_filter_ok()
        kollautgangsfilter()
        Andrat()
    End Sub

    Private Sub Form57_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then Check_knappar_farg()
    End Sub
End Class
