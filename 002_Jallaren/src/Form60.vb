''' <summary>
''' Form60 "Antal teckenföljder poängtabell": every match and sign of the active output system gets a
''' table value (e_tecken_foljd_utgangsram); CheckedListBox1 marks the values 0-100 that count
''' (e_tecken_foljd_tabell_utgangsram) and Button1-14 the allowed numbers 0-13 of counted hits
''' (e_tecken_foljd_ratt_utgangsram), as Form17.Kontrollera_antal_e_tecken_foljd reads them. Slot 20 of
''' utgangsfilter and utgangsfilter_grupp hold the mode and group; Form18.Button33 is the indicator.
''' </summary>
Public Class Form60
    Private laddar As Boolean

    ''' <summary>
    ''' Shows the stored table, values, counts, mode and group of the active system.
    ''' </summary>
    Public Sub Check_knappar_farg()
        laddar = True
        Visa_utgangstabell(DataGridView1, e_tecken_foljd_utgangsram)
        Visa_utgangsvarden(CheckedListBox1, e_tecken_foljd_tabell_utgangsram)
        Farga_antalsknappar(Utgangsknappar(Me, 1, 14), e_tecken_foljd_ratt_utgangsram)
        Las_utgangslage(DomainUpDown1, NumericUpDown8, 20)
        laddar = False
        check_filter_ok()
        kollautgangsfilter()
    End Sub

    ''' <summary>
    ''' Form18.Button33 is Gold while slot 20 is Aktiv or Grupp, White otherwise.
    ''' </summary>
    Public Sub kollautgangsfilter()
        Farga_utgangsindikator(Form18.Button33, {20})
    End Sub

    ''' <summary>
    ''' The mode can be chosen only while at least one number of hits is allowed; otherwise the
    ''' filter is switched off.
    ''' </summary>
    Sub check_filter_ok()
        Dim ok As Boolean = Nagot_utgangsantal(e_tecken_foljd_ratt_utgangsram, 14)
        laddar = True
        Tillat_utgangslage(DomainUpDown1, NumericUpDown8, 20, ok)
        laddar = False
    End Sub

    Private Sub Valj_lage()
        Spara_utgangslage(DomainUpDown1, NumericUpDown8, 20)
        check_filter_ok()
        kollautgangsfilter()
        Utgangsfilter_andrat()
    End Sub

    Private Sub DomainUpDown1_SelectedItemChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DomainUpDown1.SelectedItemChanged
        If laddar Then Exit Sub
        Valj_lage()
    End Sub

    Private Sub NumericUpDown8_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown8.ValueChanged
        If laddar Then Exit Sub
        Spara_utgangsgrupp(NumericUpDown8, 20)
    End Sub

    ''' <summary>
    ''' A typed value goes to e_tecken_foljd_utgangsram(sys, sign, match) as a whole number 0-100, the
    ''' range CheckedListBox1 covers.
    ''' </summary>
    Private Sub DataGridView1_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        If laddar Then Exit Sub
        If Spara_utgangscell(DataGridView1, e, e_tecken_foljd_utgangsram, True) Then Utgangsfilter_andrat()
    End Sub

    ''' <summary>
    ''' Copies the chosen conversion table into the value table of the active system.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If laddar Then Exit Sub
        If Not Kopiera_utgangskonvertering(ComboBox1, e_tecken_foljd_utgangsram, True) Then Exit Sub
        Check_knappar_farg()
        Utgangsfilter_andrat()
    End Sub

    Private Sub CheckedListBox1_ItemCheck(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles CheckedListBox1.ItemCheck
        If laddar Then Exit Sub
        e_tecken_foljd_tabell_utgangsram(aktivtutgangssystem, e.Index) = (e.NewValue = CheckState.Checked)
        Utgangsfilter_andrat()
    End Sub

    ''' <summary>
    ''' Toggles one allowed number of hits (ButtonN is N - 1). Turning one on switches an Inaktiv
    ''' filter to Aktiv; turning off the last one switches it off.
    ''' </summary>
    Private Sub Antal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, Button10.Click, Button11.Click, Button12.Click, Button13.Click, Button14.Click
        Dim b As Button = CType(sender, Button)
        Dim n As Integer = CInt(Mid(b.Name, 7)) - 1
        e_tecken_foljd_ratt_utgangsram(aktivtutgangssystem, n) = Not e_tecken_foljd_ratt_utgangsram(aktivtutgangssystem, n)
        Farga_antalsknapp(b, e_tecken_foljd_ratt_utgangsram(aktivtutgangssystem, n))
        If e_tecken_foljd_ratt_utgangsram(aktivtutgangssystem, n) Then Aktivera_utgangslage(DomainUpDown1, 20, laddar)
        Valj_lage()
    End Sub

    Private Sub Form60_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then Check_knappar_farg()
    End Sub
End Class
