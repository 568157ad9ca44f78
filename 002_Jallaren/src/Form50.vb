''' <summary>
''' Form50 "Utgångssystem - Kombinationer": which 1-X-2 hit distributions a row may have inside the
''' active output system. A distribution (a, b, c) counts the matches where the row hits a 1, an X
''' and a 2 of the system; the chosen ones are flagged in sorterade_kombinationer_utgangssystem,
''' which Form17.Kontrollera_antal_kombinationer reads. Slot 11 of utgangsfilter and
''' utgangsfilter_grupp holds the mode and group; Form18.Button4 is the indicator.
''' </summary>
Public Class Form50
    ''' <summary>
    ''' True while the mode controls are being filled from the stored values, so their change
    ''' handlers store nothing.
    ''' </summary>
    Private laddar As Boolean

    ''' <summary>
    ''' Lists every distribution the active system allows: a up to the number of matches holding a
    ''' 1, b up to those holding an X, c up to those holding a 2, and a + b + c no more than the
    ''' matches holding any sign. Chosen ones go to ListBox2, the rest to ListBox1. It also shows
    ''' the stored mode and group of slot 11. Form67.Visatext calls it on every cursor move.
    ''' </summary>
    Public Sub visakombinationerna()
        Dim tak(3) As Byte
        Dim matcher As Byte
        For m As Integer = 1 To spelobjekt
            Dim tecken As Boolean = False
            For k As Integer = 1 To 3
                If utgangssystem(aktivtutgangssystem, m, k) Then
                    tak(k) = tak(k) + 1
                    tecken = True
                End If
            Next
            If tecken Then matcher = matcher + 1
        Next

        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
        antal_kombinationer_utgangssystem(aktivtutgangssystem) = 0
        For a As Integer = 0 To tak(1)
            For b As Integer = 0 To tak(2)
                For c As Integer = 0 To tak(3)
                    If a + b + c > matcher Then Continue For
                    Dim text As String = "  " & Format(a, "00") & "  -  " & Format(b, "00") & "  -  " & Format(c, "00")
                    If sorterade_kombinationer_utgangssystem(aktivtutgangssystem, a, b, c) Then
                        ListBox2.Items.Add(text)
                    Else
                        ListBox1.Items.Add(text)
                    End If
                    ' kombination_utgangssystem keeps room for 120 entries per system.
                    If antal_kombinationer_utgangssystem(aktivtutgangssystem) < 120 Then
                        antal_kombinationer_utgangssystem(aktivtutgangssystem) += 1
                        kombination_utgangssystem(aktivtutgangssystem, antal_kombinationer_utgangssystem(aktivtutgangssystem), 1) = a
                        kombination_utgangssystem(aktivtutgangssystem, antal_kombinationer_utgangssystem(aktivtutgangssystem), 2) = b
                        kombination_utgangssystem(aktivtutgangssystem, antal_kombinationer_utgangssystem(aktivtutgangssystem), 3) = c
                    End If
                Next
            Next
        Next
        sorterade_antal_kombinationer_utgangssystem(aktivtutgangssystem) = Math.Min(ListBox2.Items.Count, 255)
        Label4.Text = "Antal valda: " & ListBox2.Items.Count

        laddar = True
        Dim lage As Byte = utgangsfilter(aktivtutgangssystem, 11)
        If lage > 2 Then lage = 0
        DomainUpDown1.Text = New String() {"Inaktiv", "Aktiv", "Grupp"}(lage)
        NumericUpDown1.Value = Math.Min(utgangsfilter_grupp(aktivtutgangssystem, 11), NumericUpDown1.Maximum)
        laddar = False
        Visa_lage()
        check_filter_ok()
        check_knappar_farg()
    End Sub

    ''' <summary>
    ''' Form18.Button4 is Gold while slot 11 is Aktiv or Grupp, White otherwise.
    ''' </summary>
    Public Sub check_knappar_farg()
        If utgangsfilter(aktivtutgangssystem, 11) > 0 Then
            Form18.Button4.BackColor = Color.Gold
        Else
            Form18.Button4.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' The mode can only be chosen while at least one distribution is chosen; with none the filter
    ''' is switched off.
    ''' </summary>
    Sub check_filter_ok()
        If ListBox2.Items.Count > 0 Then
            DomainUpDown1.Enabled = True
            NumericUpDown1.Enabled = True
        Else
            DomainUpDown1.Enabled = False
            NumericUpDown1.Enabled = False
            laddar = True
            DomainUpDown1.Text = "Inaktiv"
            laddar = False
            utgangsfilter(aktivtutgangssystem, 11) = 0
            Visa_lage()
        End If
    End Sub

    Private Sub Visa_lage()
        DomainUpDown1.BackColor = Color.Tomato
        If DomainUpDown1.Text = "Aktiv" Then DomainUpDown1.BackColor = Color.Lime
        If DomainUpDown1.Text = "Grupp" Then DomainUpDown1.BackColor = Color.Cyan
        NumericUpDown1.Visible = (DomainUpDown1.Text = "Grupp")
    End Sub

    ''' <summary>
    ''' Stores the chosen mode in slot 11 (Inaktiv 0, Aktiv 1, Grupp 2) and marks the output
    ''' reduction as stale.
    ''' </summary>
    Private Sub Valj_lage()
        If DomainUpDown1.Text = "Inaktiv" Then utgangsfilter(aktivtutgangssystem, 11) = 0
        If DomainUpDown1.Text = "Aktiv" Then utgangsfilter(aktivtutgangssystem, 11) = 1
        If DomainUpDown1.Text = "Grupp" Then
            utgangsfilter(aktivtutgangssystem, 11) = 2
            utgangsfilter_grupp(aktivtutgangssystem, 11) = CByte(NumericUpDown1.Value)
        End If
        Visa_lage()
        check_filter_ok()
        check_knappar_farg()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
        Form2.Stopparedutgang()
    End Sub

    Private Sub DomainUpDown1_SelectedItemChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DomainUpDown1.SelectedItemChanged
        If laddar Then Exit Sub
        Valj_lage()
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        If laddar Then Exit Sub
        utgangsfilter_grupp(aktivtutgangssystem, 11) = CByte(NumericUpDown1.Value)
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Flags or clears the distributions given as list texts ("  aa  -  bb  -  cc"), then shows the
    ''' lists again. Choosing the first one switches the filter to Aktiv.
    ''' </summary>
    Private Sub Valj_kombinationer(ByVal texter As IEnumerable, ByVal valj As Boolean)
        Dim ok As Byte
        For i As Integer = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then ok = 1
        Next
        If ok = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        For Each t As String In New ArrayList(CType(texter, ICollection))
            Dim del() As String = t.Split("-"c)
            sorterade_kombinationer_utgangssystem(aktivtutgangssystem, CInt(Val(del(0))), CInt(Val(del(1))), CInt(Val(del(2)))) = valj
        Next
        visakombinationerna()
        If valj And utgangsfilter(aktivtutgangssystem, 11) = 0 And ListBox2.Items.Count > 0 Then
            laddar = True
            DomainUpDown1.Text = "Aktiv"
            laddar = False
        End If
        Valj_lage()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Valj_kombinationer(ListBox1.SelectedItems, True)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Valj_kombinationer(ListBox2.SelectedItems, False)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Valj_kombinationer(ListBox1.Items, True)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Valj_kombinationer(ListBox2.Items, False)
    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        Valj_kombinationer(ListBox1.SelectedItems, True)
    End Sub

    Private Sub ListBox2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.DoubleClick
        Valj_kombinationer(ListBox2.SelectedItems, False)
    End Sub

    Private Sub Form50_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then visakombinationerna()
    End Sub
End Class
