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
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        For m As Integer = 1 To spelobjekt
            DataGridView1.Rows.Add(m, diff_ram1_utgangsram(aktivtutgangssystem, 1, m), diff_ram1_utgangsram(aktivtutgangssystem, 2, m), diff_ram1_utgangsram(aktivtutgangssystem, 3, m))
            DataGridView2.Rows.Add(m, diff_ram2_utgangsram(aktivtutgangssystem, 1, m), diff_ram2_utgangsram(aktivtutgangssystem, 2, m), diff_ram2_utgangsram(aktivtutgangssystem, 3, m))
        Next
        TextBox1.Text = min_diffsumma_utgangsram(aktivtutgangssystem)
        TextBox2.Text = max_diffsumma_utgangsram(aktivtutgangssystem)
        Dim lage As Byte = utgangsfilter(aktivtutgangssystem, 18)
        If lage > 2 Then lage = 0
        DomainUpDown1.Text = New String() {"Inaktiv", "Aktiv", "Grupp"}(lage)
        NumericUpDown8.Value = Math.Min(utgangsfilter_grupp(aktivtutgangssystem, 18), NumericUpDown8.Maximum)
        laddar = False
        Visa_lage()
        check_filter_ok()
        kollautgangsfilter()
    End Sub

    ''' <summary>
    ''' Form18.Button35 is Gold while slot 17 is Aktiv or Grupp, White otherwise.
    ''' </summary>
    Public Sub kollautgangsfilter()
        If utgangsfilter(aktivtutgangssystem, 18) > 0 Then Form18.Button35.BackColor = Color.Gold Else Form18.Button35.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' The mode can be chosen only while the limits leave room for a difference (min not above
    ''' max); otherwise the filter is switched off.
    ''' </summary>
    Sub check_filter_ok()
        Dim ok As Boolean = min_diffsumma_utgangsram(aktivtutgangssystem) <= max_diffsumma_utgangsram(aktivtutgangssystem)
        DomainUpDown1.Enabled = ok
        NumericUpDown8.Enabled = ok
        If Not ok Then
            laddar = True
            DomainUpDown1.Text = "Inaktiv"
            laddar = False
            utgangsfilter(aktivtutgangssystem, 18) = 0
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
        If DomainUpDown1.Text = "Inaktiv" Then utgangsfilter(aktivtutgangssystem, 18) = 0
        If DomainUpDown1.Text = "Aktiv" Then utgangsfilter(aktivtutgangssystem, 18) = 1
        If DomainUpDown1.Text = "Grupp" Then
            utgangsfilter(aktivtutgangssystem, 18) = 2
            utgangsfilter_grupp(aktivtutgangssystem, 18) = CByte(NumericUpDown8.Value)
        End If
        Visa_lage()
        check_filter_ok()
        kollautgangsfilter()
        Andrat()
    End Sub

    Private Sub NumericUpDown8_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown8.ValueChanged
        If laddar Then Exit Sub
        utgangsfilter_grupp(aktivtutgangssystem, 18) = CByte(NumericUpDown8.Value)
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' A typed value goes to diff_ram1_utgangsram (DataGridView1) or diff_ram2_utgangsram
    ''' (DataGridView2) as (sys, sign, match); column 1 is sign 1.
    ''' </summary>
    Private Sub DataGridView_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged, DataGridView2.CellValueChanged
        If laddar Or e.RowIndex < 0 Or e.ColumnIndex < 1 Then Exit Sub
        Dim varde As String = CStr(Val(CType(sender, DataGridView).Rows(e.RowIndex).Cells(e.ColumnIndex).Value))
        If sender Is DataGridView1 Then
            diff_ram1_utgangsram(aktivtutgangssystem, e.ColumnIndex, e.RowIndex + 1) = varde
        Else
            diff_ram2_utgangsram(aktivtutgangssystem, e.ColumnIndex, e.RowIndex + 1) = varde
        End If
        Andrat()
    End Sub

    ''' <summary>
    ''' Copies the chosen conversion table (egentabell_konvertering) into table 1 (ComboBox1) or
    ''' table 2 (ComboBox2) of the active system.
    ''' </summary>
    Private Sub ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged, ComboBox2.SelectedIndexChanged
        If laddar Then Exit Sub
        Dim tabell As Integer = Array.IndexOf(tabell_text_konvertering, CStr(CType(sender, ComboBox).SelectedItem))
        If tabell < 1 Then Exit Sub
        For m As Integer = 1 To spelobjekt
            For k As Integer = 1 To 3
                If sender Is ComboBox1 Then
                    diff_ram1_utgangsram(aktivtutgangssystem, k, m) = CStr(egentabell_konvertering(m, k, tabell))
                Else
                    diff_ram2_utgangsram(aktivtutgangssystem, k, m) = CStr(egentabell_konvertering(m, k, tabell))
                End If
            Next
        Next
        Check_knappar_farg()
        Andrat()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If laddar Then Exit Sub
        min_diffsumma_utgangsram(aktivtutgangssystem) = CInt(Val(TextBox1.Text))
        check_filter_ok()
        kollautgangsfilter()
        Andrat()
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        If laddar Then Exit Sub
        max_diffsumma_utgangsram(aktivtutgangssystem) = CInt(Val(TextBox2.Text))
        check_filter_ok()
        kollautgangsfilter()
        Andrat()
    End Sub

    Private Sub Form58_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then Check_knappar_farg()
    End Sub
End Class
