''' <summary>
''' Form58 "Differenstabell": two value tables for the active output system. A row keeps when the
''' sum of its hits in table 1 (diff_ram1_utgangsram) minus the sum in table 2
''' (diff_ram2_utgangsram) lies between min_ and max_diffsumma_utgangsram, as
''' Form17.Kontrollera_antal_diffsumma reads them. Slot 18 of utgangsfilter and utgangsfilter_grupp
''' hold the mode and group; Form18.Button35 is the indicator. ComboBox1 and ComboBox2 copy a
''' conversion table into table 1 or table 2.
''' </summary>
Public Class Form58
    Private laddar As Boolean

    ''' <summary>
    ''' Shows the stored tables, limits, mode and group of the active system.
    ''' </summary>
    Public Sub Check_knappar_farg()
        laddar = True
        Visa_utgangstabell(DataGridView1, diff_ram1_utgangsram)
        Visa_utgangstabell(DataGridView2, diff_ram2_utgangsram)
        TextBox1.Text = min_diffsumma_utgangsram(aktivtutgangssystem)
        TextBox2.Text = max_diffsumma_utgangsram(aktivtutgangssystem)
        Las_utgangslage(DomainUpDown1, NumericUpDown8, 18)
        laddar = False
        check_filter_ok()
        kollautgangsfilter()
    End Sub

    ''' <summary>
    ''' Form18.Button35 is Gold while slot 18 is Aktiv or Grupp, White otherwise.
    ''' </summary>
    Public Sub kollautgangsfilter()
        Farga_utgangsindikator(Form18.Button35, {18})
    End Sub

    ''' <summary>
    ''' The mode can be chosen only while the limits leave room for a difference (min not above
    ''' max); otherwise the filter is switched off.
    ''' </summary>
    Sub check_filter_ok()
        Dim ok As Boolean = min_diffsumma_utgangsram(aktivtutgangssystem) <= max_diffsumma_utgangsram(aktivtutgangssystem)
        laddar = True
        Tillat_utgangslage(DomainUpDown1, NumericUpDown8, 18, ok)
        laddar = False
    End Sub

    Private Sub DomainUpDown1_SelectedItemChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DomainUpDown1.SelectedItemChanged
        If laddar Then Exit Sub
        Spara_utgangslage(DomainUpDown1, NumericUpDown8, 18)
        check_filter_ok()
        kollautgangsfilter()
        Utgangsfilter_andrat()
    End Sub

    Private Sub NumericUpDown8_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown8.ValueChanged
        If laddar Then Exit Sub
        Spara_utgangsgrupp(NumericUpDown8, 18)
    End Sub

    ''' <summary>
    ''' A typed value goes to diff_ram1_utgangsram (DataGridView1) or diff_ram2_utgangsram
    ''' (DataGridView2) as (sys, sign, match); column 1 is sign 1.
    ''' </summary>
    Private Sub DataGridView_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged, DataGridView2.CellValueChanged
        If laddar Then Exit Sub
        If Spara_utgangscell(CType(sender, DataGridView), e, If(sender Is DataGridView1, diff_ram1_utgangsram, diff_ram2_utgangsram)) Then Utgangsfilter_andrat()
    End Sub

    ''' <summary>
    ''' Copies the chosen conversion table (egentabell_konvertering) into table 1 (ComboBox1) or
    ''' table 2 (ComboBox2) of the active system.
    ''' </summary>
    Private Sub ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged, ComboBox2.SelectedIndexChanged
        If laddar Then Exit Sub
        If Not Kopiera_utgangskonvertering(CType(sender, ComboBox), If(sender Is ComboBox1, diff_ram1_utgangsram, diff_ram2_utgangsram)) Then Exit Sub
        Check_knappar_farg()
        Utgangsfilter_andrat()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If laddar Then Exit Sub
        min_diffsumma_utgangsram(aktivtutgangssystem) = CInt(Val(TextBox1.Text))
        check_filter_ok()
        kollautgangsfilter()
        Utgangsfilter_andrat()
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        If laddar Then Exit Sub
        max_diffsumma_utgangsram(aktivtutgangssystem) = CInt(Val(TextBox2.Text))
        check_filter_ok()
        kollautgangsfilter()
        Utgangsfilter_andrat()
    End Sub

    Private Sub Form58_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then Check_knappar_farg()
    End Sub
End Class
