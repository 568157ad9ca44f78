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
        Visa_utgangstabell(DataGridView1, poangsumma_utgangsram)
        TextBox1.Text = min_poangsumma_utgangsram(aktivtutgangssystem)
        TextBox2.Text = max_poangsumma_utgangsram(aktivtutgangssystem)
        CheckBox1.Checked = jamna_poang(aktivtutgangssystem)
        CheckBox2.Checked = ojamna_poang(aktivtutgangssystem)
        Las_utgangslage(DomainUpDown1, NumericUpDown8, 17)
        laddar = False
        check_filter_ok()
        kollautgangsfilter()
    End Sub

    ''' <summary>
    ''' Form18.Button36 is Gold while slot 17 is Aktiv or Grupp, White otherwise.
    ''' </summary>
    Public Sub kollautgangsfilter()
        Farga_utgangsindikator(Form18.Button36, {17})
    End Sub

    ''' <summary>
    ''' The mode can be chosen only while even or odd sums are allowed; otherwise no row could pass
    ''' and the filter is switched off.
    ''' </summary>
    Sub check_filter_ok()
        Dim ok As Boolean = jamna_poang(aktivtutgangssystem) Or ojamna_poang(aktivtutgangssystem)
        laddar = True
        Tillat_utgangslage(DomainUpDown1, NumericUpDown8, 17, ok)
        laddar = False
    End Sub

    Private Sub DomainUpDown1_SelectedItemChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DomainUpDown1.SelectedItemChanged
        If laddar Then Exit Sub
        Spara_utgangslage(DomainUpDown1, NumericUpDown8, 17)
        check_filter_ok()
        kollautgangsfilter()
        Utgangsfilter_andrat()
    End Sub

    Private Sub NumericUpDown8_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown8.ValueChanged
        If laddar Then Exit Sub
        Spara_utgangsgrupp(NumericUpDown8, 17)
    End Sub

    ''' <summary>
    ''' A typed value goes to poangsumma_utgangsram(sys, sign, match); column 1 is sign 1.
    ''' </summary>
    Private Sub DataGridView1_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        If laddar Then Exit Sub
        If Spara_utgangscell(DataGridView1, e, poangsumma_utgangsram) Then Utgangsfilter_andrat()
    End Sub

    ''' <summary>
    ''' Copies the chosen conversion table (egentabell_konvertering) into the points table of the
    ''' active system.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If laddar Then Exit Sub
        If Not Kopiera_utgangskonvertering(ComboBox1, poangsumma_utgangsram) Then Exit Sub
        Check_knappar_farg()
        Utgangsfilter_andrat()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If laddar Then Exit Sub
        min_poangsumma_utgangsram(aktivtutgangssystem) = CInt(Val(TextBox1.Text))
        Utgangsfilter_andrat()
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        If laddar Then Exit Sub
        max_poangsumma_utgangsram(aktivtutgangssystem) = CInt(Val(TextBox2.Text))
        Utgangsfilter_andrat()
    End Sub

    Private Sub CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged, CheckBox2.CheckedChanged
        If laddar Then Exit Sub
        jamna_poang(aktivtutgangssystem) = CheckBox1.Checked
        ojamna_poang(aktivtutgangssystem) = CheckBox2.Checked
        check_filter_ok()
        kollautgangsfilter()
        Utgangsfilter_andrat()
    End Sub

    Private Sub Form57_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then Check_knappar_farg()
    End Sub
End Class
