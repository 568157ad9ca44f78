''' <summary>
''' Inverse sequences on the base frame, the sibling of Form26. ListBox1 holds the sequences
''' (1, X, 2, and a leading # for a search anywhere in the mirrored row), Button4 to Button104 mark
''' the allowed hit counts 0 to 100 and RadioButton1/2 choose how the engine counts. Module1 holds
''' invers_sekvens_grundram, antal_inverssekvens_grundram, antal_inverssekvenser_grundram and
''' invers_grundram_filtreringstyp; filter(36) switches the step on.
''' </summary>
Public Class Form27

    ''' <summary>
    ''' Copies ListBox1 into invers_sekvens_grundram, sets filter(36) when any count is marked and
    ''' updates the indicator.
    ''' </summary>
    Public Sub Check_inverssekvens()
        Dim i As Integer
        For i = 1 To 100
            invers_sekvens_grundram(i) = ""
        Next i
        For i = 1 To Math.Min(ListBox1.Items.Count, 100)
            invers_sekvens_grundram(i) = ListBox1.Items.Item(i - 1).ToString()
        Next i
        antal_inverssekvens_grundram = Math.Min(ListBox1.Items.Count, 100)
        filter(36) = False
        For i = 0 To 100
            If antal_inverssekvenser_grundram(i) = True Then filter(36) = True
        Next i
        check_knappar_farg()
    End Sub

    ''' <summary>
    ''' Form6.Button10 is Gold while filter(36) is on; every change marks the reduction stale.
    ''' </summary>
    Sub check_knappar_farg()
        If filter(36) = True Then
            Form6.Button10.BackColor = Color.Gold
        Else
            Form6.Button10.BackColor = Color.WhiteSmoke
        End If
        Form2.Stoppared()
    End Sub

    ''' <summary>
    ''' Adds TextBox1 to the list unless it is empty, already listed or the list is full.
    ''' </summary>
    Private Sub Lagg_till()
        If ListBox1.Items.Count > 99 Then
            MsgBox("Programmet kan hantera max 100 olika inverssekvenser för grundramen", MsgBoxStyle.Exclamation, "Maxvärde nått")
            Exit Sub
        End If
        Dim sekvens As String = UCase(TextBox1.Text)
        If Len(sekvens) = 0 Or ListBox1.Items.Contains(sekvens) Then
            TextBox1.Focus()
            TextBox1.SelectAll()
            Exit Sub
        End If
        ListBox1.Items.Add(sekvens)
        Check_inverssekvens()
        TextBox1.Focus()
        TextBox1.SelectAll()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Lagg_till()
    End Sub

    ''' <summary>
    ''' Only 1, X, 2 and # are typed; Enter adds the sequence.
    ''' </summary>
    Private Sub TextBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox1.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            Lagg_till()
        ElseIf Not (Asc(e.KeyChar) = 8 Or e.KeyChar = "1" Or e.KeyChar = "x" Or e.KeyChar = "X" Or e.KeyChar = "2" Or e.KeyChar = "#") Then
            e.Handled = True
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If MsgBox("Vill du radera alla inverssekvenser", 4 + 32, "Radera allt") = MsgBoxResult.Yes Then
            ListBox1.Items.Clear()
            TextBox1.Text = ""
            Check_inverssekvens()
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If ListBox1.SelectedIndex < 0 Then Exit Sub
        If MsgBox("Vill du radera " & ListBox1.SelectedItem.ToString() & " ?", 4 + 32, "Radera") = MsgBoxResult.Yes Then
            ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
            Check_inverssekvens()
        End If
    End Sub

    ''' <summary>
    ''' Button4 to Button104 toggle the allowed counts 0 to 100 (Gold on, White off).
    ''' </summary>
    Private Sub Antalknapp_Click(sender As Object, e As EventArgs) Handles _
        Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, Button10.Click, Button11.Click, _
        Button12.Click, Button13.Click, Button14.Click, Button15.Click, Button16.Click, Button17.Click, Button18.Click, Button19.Click, _
        Button20.Click, Button21.Click, Button22.Click, Button23.Click, Button24.Click, Button25.Click, Button26.Click, Button27.Click, _
        Button28.Click, Button29.Click, Button30.Click, Button31.Click, Button32.Click, Button33.Click, Button34.Click, Button35.Click, _
        Button36.Click, Button37.Click, Button38.Click, Button39.Click, Button40.Click, Button41.Click, Button42.Click, Button43.Click, _
        Button44.Click, Button45.Click, Button46.Click, Button47.Click, Button48.Click, Button49.Click, Button50.Click, Button51.Click, _
        Button52.Click, Button53.Click, Button54.Click, Button55.Click, Button56.Click, Button57.Click, Button58.Click, Button59.Click, _
        Button60.Click, Button61.Click, Button62.Click, Button63.Click, Button64.Click, Button65.Click, Button66.Click, Button67.Click, _
        Button68.Click, Button69.Click, Button70.Click, Button71.Click, Button72.Click, Button73.Click, Button74.Click, Button75.Click, _
        Button76.Click, Button77.Click, Button78.Click, Button79.Click, Button80.Click, Button81.Click, Button82.Click, Button83.Click, _
        Button84.Click, Button85.Click, Button86.Click, Button87.Click, Button88.Click, Button89.Click, Button90.Click, Button91.Click, _
        Button92.Click, Button93.Click, Button94.Click, Button95.Click, Button96.Click, Button97.Click, Button98.Click, Button99.Click, _
        Button100.Click, Button101.Click, Button102.Click, Button103.Click, Button104.Click
        Dim knapp As Button = CType(sender, Button)
        Dim i As Integer = CInt(Mid(knapp.Name, 7)) - 4
        If antal_inverssekvenser_grundram(i) = False Then
            antal_inverssekvenser_grundram(i) = True
            knapp.BackColor = Color.Gold
        Else
            antal_inverssekvenser_grundram(i) = False
            knapp.BackColor = Color.White
        End If
        Check_inverssekvens()
    End Sub

    ''' <summary>
    ''' Clears every count.
    ''' </summary>
    Private Sub Button105_Click(sender As Object, e As EventArgs) Handles Button105.Click
        For i As Integer = 0 To 100
            antal_inverssekvenser_grundram(i) = False
            Panel1.Controls("Button" & (i + 4)).BackColor = Color.White
        Next
        Check_inverssekvens()
    End Sub

    ''' <summary>
    ''' RadioButton1 counts in the mirrored row (type 1), RadioButton2 scans the reversed row
    ''' (type 2). The change only counts as a filter change while the filter is on.
    ''' </summary>
    Private Sub RadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged
        If Not CType(sender, RadioButton).Checked Then Exit Sub
        If RadioButton1.Checked Then invers_grundram_filtreringstyp = 1 Else invers_grundram_filtreringstyp = 2
        If filter(36) = True Then check_knappar_farg()
    End Sub
End Class
