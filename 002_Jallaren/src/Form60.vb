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
        DataGridView1.Rows.Clear()
        For m As Integer = 1 To spelobjekt
            DataGridView1.Rows.Add(m, e_tecken_foljd_utgangsram(aktivtutgangssystem, 1, m), e_tecken_foljd_utgangsram(aktivtutgangssystem, 2, m), e_tecken_foljd_utgangsram(aktivtutgangssystem, 3, m))
        Next
        For v As Integer = 0 To 100
            CheckedListBox1.SetItemChecked(v, e_tecken_foljd_tabell_utgangsram(aktivtutgangssystem, v))
        Next
        For Each b As Button In New Button() {Button1, Button2, Button3, Button4, Button5, Button6, Button7, Button8, Button9, Button10, Button11, Button12, Button13, Button14}
            If e_tecken_foljd_ratt_utgangsram(aktivtutgangssystem, CInt(Mid(b.Name, 7)) - 1) Then b.BackColor = Color.Gold Else b.BackColor = Color.White
        Next
        Dim lage As Byte = utgangsfilter(aktivtutgangssystem, 20)
        If lage > 2 Then lage = 0
        DomainUpDown1.Text = New String() {"Inaktiv", "Aktiv", "Grupp"}(lage)
        NumericUpDown8.Value = Math.Min(utgangsfilter_grupp(aktivtutgangssystem, 20), NumericUpDown8.Maximum)
        laddar = False
        Visa_lage()
        check_filter_ok()
        kollautgangsfilter()
    End Sub

    ''' <summary>
    ''' Form18.Button33 is Gold while slot 20 is Aktiv or Grupp, White otherwise.
    ''' </summary>
    Public Sub kollautgangsfilter()
        If utgangsfilter(aktivtutgangssystem, 20) > 0 Then Form18.Button33.BackColor = Color.Gold Else Form18.Button33.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' The mode can be chosen only while at least one number of hits is allowed; otherwise the
    ''' filter is switched off.
    ''' </summary>
    Sub check_filter_ok()
        Dim ok As Boolean
        For n As Integer = 0 To 14
            If e_tecken_foljd_ratt_utgangsram(aktivtutgangssystem, n) Then ok = True
        Next
        DomainUpDown1.Enabled = ok
        NumericUpDown8.Enabled = ok
        If Not ok Then
            laddar = True
            DomainUpDown1.Text = "Inaktiv"
            laddar = False
            utgangsfilter(aktivtutgangssystem, 20) = 0
            Visa_lage()
        End If
    End Sub

    Private Sub Visa_lage()
        DomainUpDown1.BackColor = Color.Tomato
        If DomainUpDown1.Text = "Aktiv" Then DomainUpDown1.BackColor = Color.Lime
        If DomainUpDown1.Text = "Grupp" Then DomainUpDown1.BackColor = Color.Cyan
        NumericUpDown8.Visible = (DomainUpDown1.Text = "Grupp")
    End Sub

    Private Sub Andrat()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
        Form2.Stopparedutgang()
    End Sub

    Private Sub Valj_lage()
        If DomainUpDown1.Text = "Inaktiv" Then utgangsfilter(aktivtutgangssystem, 20) = 0
        If DomainUpDown1.Text = "Aktiv" Then utgangsfilter(aktivtutgangssystem, 20) = 1
        If DomainUpDown1.Text = "Grupp" Then
            utgangsfilter(aktivtutgangssystem, 20) = 2
            utgangsfilter_grupp(aktivtutgangssystem, 20) = CByte(NumericUpDown8.Value)
        End If
        Visa_lage()
        check_filter_ok()
        kollautgangsfilter()
        Andrat()
    End Sub

    Private Sub DomainUpDown1_SelectedItemChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DomainUpDown1.SelectedItemChanged
        If laddar Then Exit Sub
        Valj_lage()
    End Sub

    Private Sub NumericUpDown8_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown8.ValueChanged
        If laddar Then Exit Sub
        utgangsfilter_grupp(aktivtutgangssystem, 20) = CByte(NumericUpDown8.Value)
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' A typed value goes to e_tecken_foljd_utgangsram(sys, sign, match) as a whole number 0-100, the
    ''' range CheckedListBox1 covers.
    ''' </summary>
    Private Sub DataGridView1_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        If laddar Or e.RowIndex < 0 Or e.ColumnIndex < 1 Then Exit Sub
        Dim varde As Integer = CInt(Math.Max(0, Math.Min(100, Int(Val(DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)))))
        e_tecken_foljd_utgangsram(aktivtutgangssystem, e.ColumnIndex, e.RowIndex + 1) = CStr(varde)
        Andrat()
    End Sub

    ''' <summary>
    ''' Copies the chosen conversion table into the value table of the active system.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If laddar Then Exit Sub
        Dim tabell As Integer = Array.IndexOf(tabell_text_konvertering, CStr(ComboBox1.SelectedItem))
        If tabell < 1 Then Exit Sub
        For m As Integer = 1 To spelobjekt
            For k As Integer = 1 To 3
                e_tecken_foljd_utgangsram(aktivtutgangssystem, k, m) = CStr(Math.Max(0, Math.Min(100, egentabell_konvertering(m, k, tabell))))
            Next
        Next
        Check_knappar_farg()
        Andrat()
    End Sub

    Private Sub CheckedListBox1_ItemCheck(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles CheckedListBox1.ItemCheck
        If laddar Then Exit Sub
        e_tecken_foljd_tabell_utgangsram(aktivtutgangssystem, e.Index) = (e.NewValue = CheckState.Checked)
        Andrat()
    End Sub

    ''' <summary>
    ''' Toggles one allowed number of hits (ButtonN is N - 1). Turning one on switches an Inaktiv
    ''' filter to Aktiv; turning off the last one switches it off.
    ''' </summary>
    Private Sub Antal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, Button10.Click, Button11.Click, Button12.Click, Button13.Click, Button14.Click
        Dim b As Button = CType(sender, Button)
        Dim n As Integer = CInt(Mid(b.Name, 7)) - 1
        e_tecken_foljd_ratt_utgangsram(aktivtutgangssystem, n) = Not e_tecken_foljd_ratt_utgangsram(aktivtutgangssystem, n)
        If e_tecken_foljd_ratt_utgangsram(aktivtutgangssystem, n) Then b.BackColor = Color.Gold Else b.BackColor = Color.White
        If e_tecken_foljd_ratt_utgangsram(aktivtutgangssystem, n) And utgangsfilter(aktivtutgangssystem, 20) = 0 Then
            laddar = True
            DomainUpDown1.Text = "Aktiv"
            laddar = False
        End If
        Valj_lage()
    End Sub

    Private Sub Form60_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then Check_knappar_farg()
    End Sub
End Class
