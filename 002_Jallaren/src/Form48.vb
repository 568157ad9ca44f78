''' <summary>
''' Form48 "2-tkn, 3-tkn, 4-tkn": how many different two-, three- and four-sign patterns a row may
''' form inside the active output system. Sections 1-3 are slots 7-9 of utgangsfilter and fill
''' antal2tkn_, antal3tkn_ and antal4tkn_utgangssystem, which Kontrollera_antal_2tkn/3tkn/4tkn read.
''' </summary>
Public Class Form48
    ''' <summary>
    ''' The utgangsfilter slot of each section, by section number (section 1 is DomainUpDown1).
    ''' </summary>
    Private ReadOnly slotar() As Integer = {0, 7, 8, 9}
    ''' <summary>
    ''' True while the controls are being filled from the stored values, so that the change
    ''' handlers store nothing and do not mark the reduction as stale.
    ''' </summary>
    Private laddar As Boolean
    ''' <summary>
    ''' The highest count each section offers (its buttons run from 0 to this value).
    ''' </summary>
    Private ReadOnly maxantal() As Integer = {0, 9, 11, 10}

    ''' <summary>
    ''' Reads whether count antal is allowed in section s for the active system.
    ''' </summary>
    Function Tillaten(ByVal s As Integer, ByVal antal As Integer) As Boolean
        Select Case s
            Case 1 : Return antal2tkn_utgangssystem(aktivtutgangssystem, antal)
            Case 2 : Return antal3tkn_utgangssystem(aktivtutgangssystem, antal)
            Case 3 : Return antal4tkn_utgangssystem(aktivtutgangssystem, antal)
        End Select
        Return False
    End Function

    ''' <summary>
    ''' Stores whether count antal is allowed in section s for the active system.
    ''' </summary>
    Sub Satt_tillaten(ByVal s As Integer, ByVal antal As Integer, ByVal varde As Boolean)
        Select Case s
            Case 1 : antal2tkn_utgangssystem(aktivtutgangssystem, antal) = varde
            Case 2 : antal3tkn_utgangssystem(aktivtutgangssystem, antal) = varde
            Case 3 : antal4tkn_utgangssystem(aktivtutgangssystem, antal) = varde
        End Select
    End Sub

    Private Function Valjare(ByVal s As Integer) As DomainUpDown
        Return CType(Controls.Find("DomainUpDown" & s, True)(0), DomainUpDown)
    End Function

    Private Function Gruppval(ByVal s As Integer) As NumericUpDown
        Return CType(Controls.Find("NumericUpDown" & s, True)(0), NumericUpDown)
    End Function

    ''' <summary>
    ''' Shows the stored settings of the active system: every count button Gold when allowed and
    ''' White when not, every mode selector and group spinner from utgangsfilter and
    ''' utgangsfilter_grupp. It ends by recolouring Form18.Button8.
    ''' </summary>
    Public Sub Check_knappar_farg()
        laddar = True
        For Each b As Button In New Button() {Button1, Button2, Button3, Button4, Button5, Button6, Button7, Button8, Button9, Button10, Button11, Button12, Button13, Button14, Button15, Button16, Button17, Button18, Button19, Button20, Button21, Button22, Button23, Button24, Button25, Button26, Button27, Button28, Button29, Button30, Button31, Button32, Button33}
            Dim del() As String = CStr(b.Tag).Split(","c)
            If Tillaten(CInt(del(0)), CInt(del(1))) Then b.BackColor = Color.Gold Else b.BackColor = Color.White
        Next
        For s As Integer = 1 To 3
            Dim lage As Byte = utgangsfilter(aktivtutgangssystem, slotar(s))
            If lage > 2 Then lage = 0
            Valjare(s).Text = New String() {"Inaktiv", "Aktiv", "Grupp"}(lage)
            Gruppval(s).Value = Math.Min(utgangsfilter_grupp(aktivtutgangssystem, slotar(s)), Gruppval(s).Maximum)
            Visa_lage(s)
            check_filter_ok(s)
        Next
        laddar = False
        kollautgangsfilter()
    End Sub

    ''' <summary>
    ''' Enables the mode selector of section s only while at least one count is allowed;
    ''' otherwise the section is switched off (Inaktiv, slot 0).
    ''' </summary>
    Sub check_filter_ok(ByVal s As Integer)
        Dim finns As Boolean
        For antal As Integer = 0 To maxantal(s)
            If Tillaten(s, antal) Then finns = True
        Next
        Valjare(s).Enabled = finns
        Gruppval(s).Enabled = finns
        If Not finns Then
            Valjare(s).Text = "Inaktiv"
            utgangsfilter(aktivtutgangssystem, slotar(s)) = 0
            Visa_lage(s)
        End If
    End Sub

    ''' <summary>
    ''' Form18.Button8 turns Gold while any slot of this panel (7, 8, 9) is above 0, White otherwise.
    ''' </summary>
    Public Sub kollautgangsfilter()
        Dim aktiv As Boolean
        For s As Integer = 1 To 3
            If utgangsfilter(aktivtutgangssystem, slotar(s)) > 0 Then aktiv = True
        Next
        If aktiv Then Form18.Button8.BackColor = Color.Gold Else Form18.Button8.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Colours the selector of section s after its text (Tomato, Lime, Cyan) and shows the
    ''' group spinner only in Grupp.
    ''' </summary>
    Private Sub Visa_lage(ByVal s As Integer)
        Dim d As DomainUpDown = Valjare(s)
        d.BackColor = Color.Tomato
        If d.Text = "Aktiv" Then d.BackColor = Color.Lime
        If d.Text = "Grupp" Then d.BackColor = Color.Cyan
        Gruppval(s).Visible = (d.Text = "Grupp")
    End Sub

    ''' <summary>
    ''' Stores the mode of section s (Inaktiv 0, Aktiv 1, Grupp 2) in its utgangsfilter slot and
    ''' marks the output reduction as stale.
    ''' </summary>
    Private Sub Valj_lage(ByVal s As Integer)
        Dim d As DomainUpDown = Valjare(s)
        If d.Text = "Inaktiv" Then utgangsfilter(aktivtutgangssystem, slotar(s)) = 0
        If d.Text = "Aktiv" Then utgangsfilter(aktivtutgangssystem, slotar(s)) = 1
        If d.Text = "Grupp" Then
            utgangsfilter(aktivtutgangssystem, slotar(s)) = 2
            utgangsfilter_grupp(aktivtutgangssystem, slotar(s)) = CByte(Gruppval(s).Value)
        End If
        Visa_lage(s)
        check_filter_ok(s)
        kollautgangsfilter()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
        Form2.Stopparedutgang()
    End Sub

    Private Sub DomainUpDown_SelectedItemChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DomainUpDown1.SelectedItemChanged, DomainUpDown2.SelectedItemChanged, DomainUpDown3.SelectedItemChanged
        If laddar Then Exit Sub
        Valj_lage(CInt(Mid(CType(sender, DomainUpDown).Name, 13)))
    End Sub

    ''' <summary>
    ''' Stores the group number of a section in utgangsfilter_grupp.
    ''' </summary>
    Private Sub NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged, NumericUpDown2.ValueChanged, NumericUpDown3.ValueChanged
        If laddar Then Exit Sub
        Dim s As Integer = CInt(Mid(CType(sender, NumericUpDown).Name, 14))
        utgangsfilter_grupp(aktivtutgangssystem, slotar(s)) = CByte(CType(sender, NumericUpDown).Value)
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Toggles one count (Tag = "section,count"). It refuses when the active system has no
    ''' signs; turning a count on switches an Inaktiv section to Aktiv.
    ''' </summary>
    Private Sub Antal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, Button10.Click, Button11.Click, Button12.Click, Button13.Click, Button14.Click, Button15.Click, Button16.Click, Button17.Click, Button18.Click, Button19.Click, Button20.Click, Button21.Click, Button22.Click, Button23.Click, Button24.Click, Button25.Click, Button26.Click, Button27.Click, Button28.Click, Button29.Click, Button30.Click, Button31.Click, Button32.Click, Button33.Click
        Dim ok As Byte
        For i As Integer = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then ok = 1
        Next
        If ok = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        Dim b As Button = CType(sender, Button)
        Dim del() As String = CStr(b.Tag).Split(","c)
        Dim s As Integer = CInt(del(0))
        Dim antal As Integer = CInt(del(1))
        Satt_tillaten(s, antal, Not Tillaten(s, antal))
        If Tillaten(s, antal) Then b.BackColor = Color.Gold Else b.BackColor = Color.White
        If Tillaten(s, antal) And utgangsfilter(aktivtutgangssystem, slotar(s)) = 0 Then
            laddar = True
            Valjare(s).Text = "Aktiv"
            laddar = False
        End If
        Valj_lage(s)
    End Sub

    Private Sub Form48_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then Check_knappar_farg()
    End Sub
End Class
