''' <summary>
''' The logic the four E-table panels of the base frame share: Form32 (sequence types), Form33 (sequences),
''' Form36 (inverse types) and Form37 (inverses). Each panel passes its own Module1 arrays and active-table counter,
''' filterbas (table t drives filter(filterbas + t)), flest (the highest count on the count buttons, also the most
''' patterns a table holds: 50 or 100) and its indicator button on Form6. The panel's controls sit on the form itself:
''' count buttons Button4 up, table buttons Button117 to Button124.
''' </summary>
Module Esekvenspanel

    ''' <summary>
    ''' Returns the active table, 1 to 8. A counter outside that range (0 before any load) is set to 1, so no
    ''' routine touches another filter's flag through filter(filterbas + 0).
    ''' </summary>
    Friend Function Epanel_aktiv_tabell(ByRef aktiv As Byte) As Integer
        If aktiv < 1 Or aktiv > 8 Then aktiv = 1
        Return aktiv
    End Function

    ''' <summary>
    ''' Sets filter(filterbas + t): on when any allowed count 0 to flest of table t is marked.
    ''' </summary>
    Friend Sub Epanel_filter(ByVal filterbas As Integer, ByVal t As Integer, ByVal antal(,) As Boolean, ByVal flest As Integer)
        filter(filterbas + t) = False
        For n As Integer = 0 To flest
            If antal(n, t) = True Then filter(filterbas + t) = True
        Next
    End Sub

    ''' <summary>
    ''' Paints the indicator button on Form6 Gold while any of the eight table flags is on, marks the tables with an
    ''' active filter dark red on their buttons, and voids an earlier reduction.
    ''' </summary>
    Friend Sub Epanel_knappar_farg(ByVal panel As Form, ByVal filterbas As Integer, ByVal indikator As Button)
        Dim aktiv As Boolean = False
        For t As Integer = 1 To 8
            If filter(filterbas + t) = True Then aktiv = True
            If filter(filterbas + t) = True Then
                panel.Controls("Button" & (116 + t)).ForeColor = Color.DarkRed
            Else
                panel.Controls("Button" & (116 + t)).ForeColor = Color.Black
            End If
        Next
        If aktiv = True Then
            indikator.BackColor = Color.Gold
        Else
            indikator.BackColor = Color.WhiteSmoke
        End If
        grundramsreduceringklar = False
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
        Form2.Stoppared()
    End Sub

    ''' <summary>
    ''' Copies the pattern list into sekvenser(1..flest, t), emptying the rest, and stores the count in antal_sekvenser(t).
    ''' </summary>
    Friend Sub Epanel_spara_sekvenser(ByVal lista As ListBox, ByVal sekvenser(,) As String, ByVal antal_sekvenser() As Byte, ByVal t As Integer, ByVal flest As Integer)
        For s As Integer = 1 To flest
            sekvenser(s, t) = ""
        Next
        For s As Integer = 1 To lista.Items.Count
            sekvenser(s, t) = lista.Items.Item(s - 1)
        Next
        antal_sekvenser(t) = lista.Items.Count
    End Sub

    ''' <summary>
    ''' Shows table t: its code for each match and sign in the grid and its allowed counts on the count buttons.
    ''' </summary>
    Friend Sub Epanel_visa_tabell(ByVal panel As Form, ByVal grid As DataGridView, ByVal tecken(,,) As Byte, ByVal antal(,) As Boolean, ByVal t As Integer, ByVal flest As Integer)
        If grid.Rows.Count < 14 Then grid.Rows.Add(14 - grid.Rows.Count)
        For i As Integer = 1 To 14
            grid.Rows(i - 1).HeaderCell.Value = CStr(i)
            For k As Integer = 1 To 3
                grid.Rows(i - 1).Cells(k - 1).Value = tecken(i, k, t)
            Next
        Next
        For n As Integer = 0 To flest
            If antal(n, t) = True Then
                panel.Controls("Button" & (n + 4)).BackColor = Color.Gold
            Else
                panel.Controls("Button" & (n + 4)).BackColor = Color.White
            End If
        Next
    End Sub

    ''' <summary>
    ''' Lists the patterns of table t, at most flest.
    ''' </summary>
    Friend Sub Epanel_visa_sekvenser(ByVal lista As ListBox, ByVal sekvenser(,) As String, ByVal antal_sekvenser() As Byte, ByVal t As Integer, ByVal flest As Integer)
        lista.Items.Clear()
        For s As Integer = 1 To antal_sekvenser(t)
            If s > flest Then Exit For
            lista.Items.Add(sekvenser(s, t))
        Next
    End Sub

    ''' <summary>
    ''' Shows only the grid rows of the matches that spelobjekt has.
    ''' </summary>
    Friend Sub Epanel_visa_spelobjekt(ByVal grid As DataGridView)
        If grid.Rows.Count < 14 Then grid.Rows.Add(14 - grid.Rows.Count)
        For i As Integer = 1 To 14
            grid.Rows(i - 1).Visible = (i <= spelobjekt)
        Next
    End Sub

    ''' <summary>
    ''' Toggles one allowed count of table t: ButtonN stands for count N - 4 (Gold on, White off).
    ''' </summary>
    Friend Sub Epanel_vaxla_antal(ByVal knapp As Button, ByVal antal(,) As Boolean, ByVal t As Integer)
        Dim n As Integer = CInt(Mid(knapp.Name, 7)) - 4
        If antal(n, t) = False Then
            antal(n, t) = True
            knapp.BackColor = Color.Gold
        Else
            antal(n, t) = False
            knapp.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Makes the table of the clicked button (Button117 to Button124: A to H) the active one, lights its button
    ''' and shows its letter and conversion-table name.
    ''' </summary>
    Friend Sub Epanel_valj_tabell(ByVal panel As Form, ByVal knapp As Button, ByRef aktiv As Byte, ByVal etikett As Label, ByVal namnlista As ComboBox, ByVal namn() As String)
        Dim t As Integer = CInt(Mid(knapp.Name, 7)) - 116
        aktiv = t
        For k As Integer = 117 To 124
            panel.Controls("Button" & k).BackColor = Color.WhiteSmoke
        Next
        knapp.BackColor = Color.Gold
        etikett.Text = "Tabell " & Mid("ABCDEFGH", t, 1)
        namnlista.Text = namn(t)
    End Sub

    ''' <summary>
    ''' Loads the conversion table picked in the list as the codes of table t (each 0 to 255) and takes its name.
    ''' </summary>
    Friend Sub Epanel_ladda_konvertering(ByVal namnlista As ComboBox, ByVal tecken(,,) As Byte, ByVal namn() As String, ByVal t As Integer)
        Dim valt As String = CStr(namnlista.SelectedItem)
        For v As Integer = 1 To 55
            If tabell_text_konvertering(v) = valt And valt <> "" Then
                For i As Integer = 1 To 14
                    For k As Integer = 1 To 3
                        tecken(i, k, t) = Math.Max(0, Math.Min(255, egentabell_konvertering(i, k, v)))
                    Next
                Next
                Exit For
            End If
        Next
        namn(t) = valt
    End Sub

    ''' <summary>
    ''' Stores an edited grid code in table t as a number from 0 to 255 and shows the stored value.
    ''' </summary>
    Friend Sub Epanel_spara_cell(ByVal grid As DataGridView, ByVal e As DataGridViewCellEventArgs, ByVal tecken(,,) As Byte, ByVal t As Integer)
        Dim varde As Double = Val(CStr(grid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value & ""))
        tecken(e.RowIndex + 1, e.ColumnIndex + 1, t) = Math.Max(0, Math.Min(255, Int(varde)))
        grid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = tecken(e.RowIndex + 1, e.ColumnIndex + 1, t)
    End Sub

    ''' <summary>
    ''' Adds the typed pattern to the list, at most flest and no duplicates. True when it was added.
    ''' </summary>
    Friend Function Epanel_ny_sekvens(ByVal lista As ListBox, ByVal textruta As TextBox, ByVal flest As Integer) As Boolean
        If lista.Items.Count >= flest Then
            MsgBox("Programmet kan hantera max " & flest & " sekvenser per tabell", MsgBoxStyle.Exclamation, "Maxvärde nått")
            Return False
        End If
        If Len(textruta.Text) = 0 Or lista.Items.Contains(textruta.Text) Then
            textruta.Focus()
            textruta.SelectAll()
            Return False
        End If
        lista.Items.Add(textruta.Text)
        textruta.Focus()
        textruta.SelectAll()
        Return True
    End Function

    ''' <summary>
    ''' Pattern input: codes are digits joined by "-"; * and ? are wildcards. True for Enter, which adds the pattern.
    ''' </summary>
    Friend Function Epanel_tangent(ByVal e As KeyPressEventArgs) As Boolean
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Return True
        ElseIf Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "-" Or e.KeyChar = "*" Or e.KeyChar = "?" Or Asc(e.KeyChar) = 8) Then
            e.Handled = True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Deletes the selected pattern once the user agrees. True when it was deleted.
    ''' </summary>
    Friend Function Epanel_radera_vald(ByVal lista As ListBox) As Boolean
        If lista.SelectedIndex >= 0 Then
            If MsgBox("Vill du radera " & lista.Items.Item(lista.SelectedIndex) & " ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Radera") = vbYes Then
                lista.Items.RemoveAt(lista.SelectedIndex)
                Return True
            End If
        End If
        Return False
    End Function

    ''' <summary>
    ''' Deletes every pattern of the table and the typed text once the user agrees. True when they were deleted.
    ''' </summary>
    Friend Function Epanel_radera_alla(ByVal lista As ListBox, ByVal textruta As TextBox) As Boolean
        If MsgBox("Vill du radera alla sekvenser i tabellen", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Radera allt") = vbYes Then
            lista.Items.Clear()
            textruta.Text = ""
            Return True
        End If
        Return False
    End Function

End Module
