''' <summary>
''' What the output-filter panels (Form44, Form48, Form57-Form60, Form68, Form74, Form78) share. Each
''' section of a panel has a mode selector (DomainUpDown: Inaktiv, Aktiv, Grupp) and a group spinner
''' (NumericUpDown) that store one slot of utgangsfilter and utgangsfilter_grupp for the active output
''' system, and a Form18 button that is Gold while any slot of the panel is on. Count buttons are Gold
''' when their count is allowed. Form57-Form60 also edit a value table per match and sign.
''' </summary>
Module Utgangsfilterval
    ''' <summary>
    ''' The selector texts of the modes 0, 1 and 2.
    ''' </summary>
    Private ReadOnly lagen() As String = {"Inaktiv", "Aktiv", "Grupp"}

    ''' <summary>
    ''' Shows the stored mode (a mode above 2 shows Inaktiv) and group of slot on the selector and
    ''' spinner, then colours them. Callers hold their laddar flag so that nothing is stored back.
    ''' </summary>
    Friend Sub Las_utgangslage(ByVal valjare As DomainUpDown, ByVal grupp As NumericUpDown, ByVal slot As Integer)
        Dim lage As Byte = utgangsfilter(aktivtutgangssystem, slot)
        If lage > 2 Then lage = 0
        valjare.Text = lagen(lage)
        grupp.Value = Math.Min(utgangsfilter_grupp(aktivtutgangssystem, slot), grupp.Maximum)
        Visa_utgangslage(valjare, grupp)
    End Sub

    ''' <summary>
    ''' Colours the selector after its text (Inaktiv Tomato, Aktiv Lime, Grupp Cyan) and shows the
    ''' group spinner only in Grupp.
    ''' </summary>
    Friend Sub Visa_utgangslage(ByVal valjare As DomainUpDown, ByVal grupp As NumericUpDown)
        valjare.BackColor = Color.Tomato
        If valjare.Text = "Aktiv" Then valjare.BackColor = Color.Lime
        If valjare.Text = "Grupp" Then valjare.BackColor = Color.Cyan
        grupp.Visible = (valjare.Text = "Grupp")
    End Sub

    ''' <summary>
    ''' Stores the selector's mode in slot (Inaktiv 0, Aktiv 1, Grupp 2 with the spinner's group in
    ''' utgangsfilter_grupp), then colours the selector.
    ''' </summary>
    Friend Sub Spara_utgangslage(ByVal valjare As DomainUpDown, ByVal grupp As NumericUpDown, ByVal slot As Integer)
        If valjare.Text = "Inaktiv" Then utgangsfilter(aktivtutgangssystem, slot) = 0
        If valjare.Text = "Aktiv" Then utgangsfilter(aktivtutgangssystem, slot) = 1
        If valjare.Text = "Grupp" Then
            utgangsfilter(aktivtutgangssystem, slot) = 2
            utgangsfilter_grupp(aktivtutgangssystem, slot) = CByte(grupp.Value)
        End If
        Visa_utgangslage(valjare, grupp)
    End Sub

    ''' <summary>
    ''' The group spinner of slot changed: stores the group and stops the output reduction.
    ''' </summary>
    Friend Sub Spara_utgangsgrupp(ByVal grupp As NumericUpDown, ByVal slot As Integer)
        utgangsfilter_grupp(aktivtutgangssystem, slot) = CByte(grupp.Value)
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Lets the selector and spinner be used only while ok; otherwise the selector shows Inaktiv and
    ''' slot is switched off (0). Setting the text raises the selector's change event: a panel that
    ''' does not want it stored holds its laddar flag around the call.
    ''' </summary>
    Friend Sub Tillat_utgangslage(ByVal valjare As DomainUpDown, ByVal grupp As NumericUpDown, ByVal slot As Integer, ByVal ok As Boolean)
        valjare.Enabled = ok
        grupp.Enabled = ok
        If Not ok Then
            valjare.Text = "Inaktiv"
            utgangsfilter(aktivtutgangssystem, slot) = 0
            Visa_utgangslage(valjare, grupp)
        End If
    End Sub

    ''' <summary>
    ''' A count was turned on: an Inaktiv slot's selector shows Aktiv, with laddar held so that the
    ''' panel's change handler stores nothing (the caller stores the mode next).
    ''' </summary>
    Friend Sub Aktivera_utgangslage(ByVal valjare As DomainUpDown, ByVal slot As Integer, ByRef laddar As Boolean)
        If utgangsfilter(aktivtutgangssystem, slot) <> 0 Then Exit Sub
        laddar = True
        valjare.Text = "Aktiv"
        laddar = False
    End Sub

    ''' <summary>
    ''' The panel's Form18 button is Gold while any of its slots is above 0, White otherwise.
    ''' </summary>
    Friend Sub Farga_utgangsindikator(ByVal knapp As Button, ByVal slotar As IEnumerable(Of Integer))
        Dim aktiv As Boolean
        For Each slot As Integer In slotar
            If utgangsfilter(aktivtutgangssystem, slot) > 0 Then aktiv = True
        Next
        If aktiv Then knapp.BackColor = Color.Gold Else knapp.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Marks the output reduction as stale after a change of a filter.
    ''' </summary>
    Friend Sub Utgangsfilter_andrat()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' True when the active output system has any sign; otherwise the user is told and False returned.
    ''' </summary>
    Friend Function Finns_utgangsram() As Boolean
        For i As Integer = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then Return True
        Next
        MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
        Return False
    End Function

    ''' <summary>
    ''' The buttons named Button(fran) to Button(till) on panel, in that order.
    ''' </summary>
    Friend Function Utgangsknappar(ByVal panel As Control, ByVal fran As Integer, ByVal till As Integer) As Button()
        Dim knappar(till - fran) As Button
        For n As Integer = fran To till
            knappar(n - fran) = CType(panel.Controls.Find("Button" & n, True)(0), Button)
        Next
        Return knappar
    End Function

    ''' <summary>
    ''' Reads section and count from a count button's Tag ("section,count").
    ''' </summary>
    Friend Sub Las_antalstagg(ByVal knapp As Button, ByRef s As Integer, ByRef antal As Integer)
        Dim del() As String = CStr(knapp.Tag).Split(","c)
        s = CInt(del(0))
        antal = CInt(del(1))
    End Sub

    ''' <summary>
    ''' A count button is Gold when its count is allowed, White otherwise.
    ''' </summary>
    Friend Sub Farga_antalsknapp(ByVal knapp As Button, ByVal tillaten As Boolean)
        If tillaten Then knapp.BackColor = Color.Gold Else knapp.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Colours knappar(n) after tabell(active system, n).
    ''' </summary>
    Friend Sub Farga_antalsknappar(ByVal knappar() As Button, ByVal tabell(,) As Boolean)
        For n As Integer = 0 To knappar.Length - 1
            Farga_antalsknapp(knappar(n), tabell(aktivtutgangssystem, n))
        Next
    End Sub

    ''' <summary>
    ''' True when any count 0 to till is allowed in tabell for the active system.
    ''' </summary>
    Friend Function Nagot_utgangsantal(ByVal tabell(,) As Boolean, ByVal till As Integer) As Boolean
        For antal As Integer = 0 To till
            If tabell(aktivtutgangssystem, antal) Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Fills grid with one row per match: the match number, then tabell(active system, sign, match)
    ''' for signs 1, X and 2.
    ''' </summary>
    Friend Sub Visa_utgangstabell(ByVal grid As DataGridView, ByVal tabell(,,) As String)
        grid.Rows.Clear()
        For m As Integer = 1 To spelobjekt
            grid.Rows.Add(m, tabell(aktivtutgangssystem, 1, m), tabell(aktivtutgangssystem, 2, m), tabell(aktivtutgangssystem, 3, m))
        Next
    End Sub

    ''' <summary>
    ''' A value typed in grid goes to tabell(active system, sign, match); column 1 is sign 1. With
    ''' till100 it is kept as a whole number 0-100. False (nothing stored) for the header or match column.
    ''' </summary>
    Friend Function Spara_utgangscell(ByVal grid As DataGridView, ByVal e As DataGridViewCellEventArgs, ByVal tabell(,,) As String, Optional ByVal till100 As Boolean = False) As Boolean
        If e.RowIndex < 0 Or e.ColumnIndex < 1 Then Return False
        Dim varde As Object = grid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
        If till100 Then
            tabell(aktivtutgangssystem, e.ColumnIndex, e.RowIndex + 1) = CStr(Till_0_100(Int(Val(varde))))
        Else
            tabell(aktivtutgangssystem, e.ColumnIndex, e.RowIndex + 1) = CStr(Val(varde))
        End If
        Return True
    End Function

    ''' <summary>
    ''' Copies the conversion table chosen in combo (egentabell_konvertering) into tabell of the
    ''' active system, each value kept to 0-100 with till100. False when no table is chosen.
    ''' </summary>
    Friend Function Kopiera_utgangskonvertering(ByVal combo As ComboBox, ByVal tabell(,,) As String, Optional ByVal till100 As Boolean = False) As Boolean
        Dim nr As Integer = Array.IndexOf(tabell_text_konvertering, CStr(combo.SelectedItem))
        If nr < 1 Then Return False
        For m As Integer = 1 To spelobjekt
            For k As Integer = 1 To 3
                If till100 Then
                    tabell(aktivtutgangssystem, k, m) = CStr(Till_0_100(egentabell_konvertering(m, k, nr)))
                Else
                    tabell(aktivtutgangssystem, k, m) = CStr(egentabell_konvertering(m, k, nr))
                End If
            Next
        Next
        Return True
    End Function

    Private Function Till_0_100(ByVal varde As Double) As Integer
        Return CInt(Math.Max(0, Math.Min(100, varde)))
    End Function

    ''' <summary>
    ''' Ticks the values 0-100 of lista that varden counts for the active system.
    ''' </summary>
    Friend Sub Visa_utgangsvarden(ByVal lista As CheckedListBox, ByVal varden(,) As Boolean)
        For v As Integer = 0 To 100
            lista.SetItemChecked(v, varden(aktivtutgangssystem, v))
        Next
    End Sub
End Module
