''' <summary>
''' Form44 "Utgångssystem - Luckor": the longest gap filters of the active output system. Section 1
''' (DomainUpDown1) is slot 3 of utgangsfilter, sections 2-5 are slots 31-34 (ettor, kryss, tvåor,
''' 1/X/2). Each count button allows one longest-gap length in the antallucka_utgangssystem arrays
''' that Form17's luckor routines read.
''' </summary>
Public Class Form44
    ''' <summary>
    ''' The utgangsfilter slot of each section, by section number (section 1 is DomainUpDown1).
    ''' </summary>
    Private ReadOnly slotar() As Integer = {0, 3, 31, 32, 33, 34}
    ''' <summary>
    ''' True while the controls are being filled from the stored values, so that the change
    ''' handlers store nothing and do not mark the reduction as stale.
    ''' </summary>
    Private laddar As Boolean
    ''' <summary>
    ''' The highest count each section offers (its buttons run from 0 to this value).
    ''' </summary>
    Private ReadOnly maxantal() As Integer = {0, 13, 13, 13, 13, 13}

    ''' <summary>
    ''' The allowed-count table of section s (Nothing for no section).
    ''' </summary>
    Private Function Tabell(ByVal s As Integer) As Boolean(,)
        Select Case s
            Case 1 : Return antallucka_utgangssystem
            Case 2 : Return antallucka_utgangssystem_ettor
            Case 3 : Return antallucka_utgangssystem_kryss
            Case 4 : Return antallucka_utgangssystem_tvaor
            Case 5 : Return antallucka_utgangssystem_ekt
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
    ''' Shows the stored settings of the active system: every count button (Button1-70) Gold when
    ''' allowed and White when not, every mode selector and group spinner from utgangsfilter and
    ''' utgangsfilter_grupp. It ends by recolouring Form18.Button18.
    ''' </summary>
    Public Sub Check_knappar_farg()
        laddar = True
        For Each b As Button In Utgangsknappar(Me, 1, 70)
            Dim s, antal As Integer
            Las_antalstagg(b, s, antal)
            Farga_antalsknapp(b, Tillaten(s, antal))
        Next
        For s As Integer = 1 To 5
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
    ''' Form18.Button18 turns Gold while any slot of this panel (3, 31, 32, 33, 34) is above 0, White otherwise.
    ''' </summary>
    Public Sub kollautgangsfilter()
        Farga_utgangsindikator(Form18.Button18, slotar.Skip(1))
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

    Private Sub DomainUpDown_SelectedItemChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DomainUpDown1.SelectedItemChanged, DomainUpDown2.SelectedItemChanged, DomainUpDown3.SelectedItemChanged, DomainUpDown4.SelectedItemChanged, DomainUpDown5.SelectedItemChanged
        If laddar Then Exit Sub
        Valj_lage(CInt(Mid(CType(sender, DomainUpDown).Name, 13)))
    End Sub

    ''' <summary>
    ''' Stores the group number of a section in utgangsfilter_grupp.
    ''' </summary>
    Private Sub NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged, NumericUpDown2.ValueChanged, NumericUpDown3.ValueChanged, NumericUpDown4.ValueChanged, NumericUpDown5.ValueChanged
        If laddar Then Exit Sub
        Spara_utgangsgrupp(CType(sender, NumericUpDown), slotar(CInt(Mid(CType(sender, NumericUpDown).Name, 14))))
    End Sub

    ''' <summary>
    ''' Toggles one count (Tag = "section,count"). It refuses when the active system has no
    ''' signs; turning a count on switches an Inaktiv section to Aktiv.
    ''' </summary>
    Private Sub Antal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, Button10.Click, Button11.Click, Button12.Click, Button13.Click, Button14.Click, Button15.Click, Button16.Click, Button17.Click, Button18.Click, Button19.Click, Button20.Click, Button21.Click, Button22.Click, Button23.Click, Button24.Click, Button25.Click, Button26.Click, Button27.Click, Button28.Click, Button29.Click, Button30.Click, Button31.Click, Button32.Click, Button33.Click, Button34.Click, Button35.Click, Button36.Click, Button37.Click, Button38.Click, Button39.Click, Button40.Click, Button41.Click, Button42.Click, Button43.Click, Button44.Click, Button45.Click, Button46.Click, Button47.Click, Button48.Click, Button49.Click, Button50.Click, Button51.Click, Button52.Click, Button53.Click, Button54.Click, Button55.Click, Button56.Click, Button57.Click, Button58.Click, Button59.Click, Button60.Click, Button61.Click, Button62.Click, Button63.Click, Button64.Click, Button65.Click, Button66.Click, Button67.Click, Button68.Click, Button69.Click, Button70.Click
        If Not Finns_utgangsram() Then Exit Sub
        Dim b As Button = CType(sender, Button)
        Dim s, antal As Integer
        Las_antalstagg(b, s, antal)
        Satt_tillaten(s, antal, Not Tillaten(s, antal))
        Farga_antalsknapp(b, Tillaten(s, antal))
        If Tillaten(s, antal) Then Aktivera_utgangslage(Valjare(s), slotar(s), laddar)
        Valj_lage(s)
    End Sub

    Private Sub Form44_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then Check_knappar_farg()
    End Sub
End Class
