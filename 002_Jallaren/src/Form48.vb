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
    ''' The allowed-count table of section s (Nothing for no section).
    ''' </summary>
    Private Function Tabell(ByVal s As Integer) As Boolean(,)
        Select Case s
            Case 1 : Return antal2tkn_utgangssystem
            Case 2 : Return antal3tkn_utgangssystem
            Case 3 : Return antal4tkn_utgangssystem
        End Select
        Return Nothing
    End Function

    ''' <summary>
    ''' Reads whether count antal is allowed in section s for the active system.
    ''' </summary>
    Function Tillaten(ByVal s As Integer, ByVal antal As Integer) As Boolean
        Dim t(,) As Boolean = Tabell(s)
        Return t IsNot Nothing AndAlso t(aktivtutgangssystem, antal)
    End Function

    ''' <summary>
    ''' Stores whether count antal is allowed in section s for the active system.
    ''' </summary>
    Sub Satt_tillaten(ByVal s As Integer, ByVal antal As Integer, ByVal varde As Boolean)
        Dim t(,) As Boolean = Tabell(s)
        If t IsNot Nothing Then t(aktivtutgangssystem, antal) = varde
    End Sub

    Private Function Valjare(ByVal s As Integer) As DomainUpDown
        Return CType(Controls.Find("DomainUpDown" & s, True)(0), DomainUpDown)
    End Function

    Private Function Gruppval(ByVal s As Integer) As NumericUpDown
        Return CType(Controls.Find("NumericUpDown" & s, True)(0), NumericUpDown)
    End Function

    ''' <summary>
    ''' Shows the stored settings of the active system: every count button (Button1-33) Gold when
    ''' allowed and White when not, every mode selector and group spinner from utgangsfilter and
    ''' utgangsfilter_grupp. It ends by recolouring Form18.Button8.
    ''' </summary>
    Public Sub Check_knappar_farg()
        laddar = True
        For Each b As Button In Utgangsknappar(Me, 1, 33)
            Dim s, antal As Integer
            Las_antalstagg(b, s, antal)
            Farga_antalsknapp(b, Tillaten(s, antal))
        Next
        For s As Integer = 1 To 3
            Las_utgangslage(Valjare(s), Gruppval(s), slotar(s))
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
        Tillat_utgangslage(Valjare(s), Gruppval(s), slotar(s), Nagot_utgangsantal(Tabell(s), maxantal(s)))
    End Sub

    ''' <summary>
    ''' Form18.Button8 turns Gold while any slot of this panel (7, 8, 9) is above 0, White otherwise.
    ''' </summary>
    Public Sub kollautgangsfilter()
        Farga_utgangsindikator(Form18.Button8, slotar.Skip(1))
    End Sub

    ''' <summary>
    ''' Stores the mode of section s (Inaktiv 0, Aktiv 1, Grupp 2) in its utgangsfilter slot and
    ''' marks the output reduction as stale.
    ''' </summary>
    Private Sub Valj_lage(ByVal s As Integer)
        Spara_utgangslage(Valjare(s), Gruppval(s), slotar(s))
        check_filter_ok(s)
        kollautgangsfilter()
        Utgangsfilter_andrat()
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
        Spara_utgangsgrupp(CType(sender, NumericUpDown), slotar(CInt(Mid(CType(sender, NumericUpDown).Name, 14))))
    End Sub

    ''' <summary>
    ''' Toggles one count (Tag = "section,count"). It refuses when the active system has no
    ''' signs; turning a count on switches an Inaktiv section to Aktiv.
    ''' </summary>
    Private Sub Antal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, Button10.Click, Button11.Click, Button12.Click, Button13.Click, Button14.Click, Button15.Click, Button16.Click, Button17.Click, Button18.Click, Button19.Click, Button20.Click, Button21.Click, Button22.Click, Button23.Click, Button24.Click, Button25.Click, Button26.Click, Button27.Click, Button28.Click, Button29.Click, Button30.Click, Button31.Click, Button32.Click, Button33.Click
        If Not Finns_utgangsram() Then Exit Sub
        Dim b As Button = CType(sender, Button)
        Dim s, antal As Integer
        Las_antalstagg(b, s, antal)
        Satt_tillaten(s, antal, Not Tillaten(s, antal))
        Farga_antalsknapp(b, Tillaten(s, antal))
        If Tillaten(s, antal) Then Aktivera_utgangslage(Valjare(s), slotar(s), laddar)
        Valj_lage(s)
    End Sub

    Private Sub Form48_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then Check_knappar_farg()
    End Sub
End Class
