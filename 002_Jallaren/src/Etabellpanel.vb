''' <summary>
''' What the E-table panels on the base frame share (Form22 i följd, Form28 antal, Form29 avstånd,
''' Form39 uppkomster). Each has eight tables A to H (Button117 to Button124 in Panel3), value
''' buttons Button1 to Button101 (Panel1) for the table values 0 to 100, count buttons Button102 to
''' Button116 (Panel2) for 0 to 14 and DataGridView1 listing the active table t. The form passes its
''' own Module1 arrays, filter numbers and Form6 indicator button.
''' </summary>
Module Etabellpanel

    ''' <summary>
    ''' Label19 names table t; its selector button (Button116 + t in Panel3) is Gold, the others White.
    ''' </summary>
    Friend Sub Visa_aktiv_etabell(panel3 As Panel, label19 As Label, t As Integer)
        label19.Text = "Tabell " & Chr(64 + t)
        For i As Integer = 1 To 8
            If i = t Then
                panel3.Controls("Button" & (116 + i)).BackColor = Color.Gold
            Else
                panel3.Controls("Button" & (116 + i)).BackColor = Color.White
            End If
        Next
    End Sub

    ''' <summary>
    ''' Paints Button(forsta + i) in panel Gold where markerad(i, t) is set, else White, for every i
    ''' of the array (0 to 100 for values, 0 to 14 for counts).
    ''' </summary>
    Friend Sub Farga_etabell_knappar(panel As Panel, forsta As Integer, markerad(,) As Boolean, t As Integer)
        For i As Integer = 0 To UBound(markerad, 1)
            If markerad(i, t) = True Then
                panel.Controls("Button" & (forsta + i)).BackColor = Color.Gold
            Else
                panel.Controls("Button" & (forsta + i)).BackColor = Color.White
            End If
        Next
    End Sub

    ''' <summary>
    ''' Button knapp (named Button(forsta + i)) toggles markerad(i, t) and shows it Gold or White.
    ''' </summary>
    Friend Sub Vaxla_etabell_knapp(knapp As Button, forsta As Integer, markerad(,) As Boolean, t As Integer)
        Dim i As Integer = CInt(Mid(knapp.Name, 7)) - forsta
        If markerad(i, t) = True Then
            markerad(i, t) = False
            knapp.BackColor = Color.White
        Else
            markerad(i, t) = True
            knapp.BackColor = Color.Gold
        End If
    End Sub

    ''' <summary>
    ''' filter(bas + t) is on when table t has at least one marked count in tal.
    ''' </summary>
    Friend Sub Satt_etabell_filter(tal(,) As Boolean, bas As Integer, t As Integer)
        filter(bas + t) = False
        For j As Integer = 0 To 14
            If tal(j, t) = True Then filter(bas + t) = True
        Next
    End Sub

    ''' <summary>
    ''' The indicator button on Form6 is Gold while any of the eight filters from each number in
    ''' forsta is on, else WhiteSmoke. Every change marks the reduction stale.
    ''' </summary>
    Friend Sub Farga_etabell_indikator(indikator As Button, ParamArray forsta() As Integer)
        Dim aktivt As Boolean = False
        For Each f As Integer In forsta
            For n As Integer = f To f + 7
                If filter(n) = True Then aktivt = True
            Next
        Next
        If aktivt = True Then
            indikator.BackColor = Color.Gold
        Else
            indikator.BackColor = Color.WhiteSmoke
        End If
        Form2.Stoppared()
    End Sub

    ''' <summary>
    ''' Lists table t's value for each match and sign (1, X, 2). Matches above spelobjekt are hidden.
    ''' </summary>
    Friend Sub Visa_etabell(grid As DataGridView, tabell(,,) As Byte, t As Integer)
        If grid.Rows.Count = 0 Then grid.Rows.Add(14)
        For j As Integer = 1 To 14
            grid.Rows(j - 1).Cells(0).Value = j
            For k As Integer = 1 To 3
                grid.Rows(j - 1).Cells(k).Value = tabell(j, k, t)
            Next
            grid.Rows(j - 1).Visible = (j <= spelobjekt Or spelobjekt = 0)
        Next
    End Sub

    ''' <summary>
    ''' Count buttons Button(forsta) to Button(forsta + 14) above hogsta are hidden; the stored marks stay.
    ''' </summary>
    Friend Sub Dolj_etabell_antal(panel As Panel, forsta As Integer, hogsta As Integer)
        For j As Integer = 0 To 14
            panel.Controls("Button" & (forsta + j)).Visible = (j <= hogsta)
        Next
    End Sub

    ''' <summary>
    ''' The grid's matches above spelobjekt are hidden (all shown while spelobjekt is 0).
    ''' </summary>
    Friend Sub Dolj_etabell_rader(grid As DataGridView)
        For j As Integer = 1 To grid.Rows.Count
            grid.Rows(j - 1).Visible = (j <= spelobjekt Or spelobjekt = 0)
        Next
    End Sub

    ''' <summary>
    ''' The index (1 to 55) of the conversion table picked in combo, or 0 when none fits.
    ''' </summary>
    Friend Function Vald_konvertering(combo As ComboBox) As Integer
        If combo.SelectedItem Is Nothing Then Return 0
        Dim namn As String = combo.SelectedItem.ToString()
        For i As Integer = 1 To 55
            If tabell_text_konvertering(i) = namn Then Return i
        Next
        Return 0
    End Function

    ''' <summary>
    ''' Copies conversion table konv into table t (values kept within 0 to 100, the range of the
    ''' value buttons).
    ''' </summary>
    Friend Sub Kopiera_konvertering(konv As Integer, tabell(,,) As Byte, t As Integer)
        For j As Integer = 1 To 14
            For k As Integer = 1 To 3
                Dim varde As Integer = egentabell_konvertering(j, k, konv)
                If varde < 0 Then varde = 0
                If varde > 100 Then varde = 100
                tabell(j, k, t) = varde
            Next
        Next
    End Sub

    ''' <summary>
    ''' Clears every mark of table t in markerad.
    ''' </summary>
    Friend Sub Rensa_etabell(markerad(,) As Boolean, t As Integer)
        For i As Integer = 0 To UBound(markerad, 1)
            markerad(i, t) = False
        Next
    End Sub
End Module
